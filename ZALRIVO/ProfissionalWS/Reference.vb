' Four data classes carry records to and from a remote service as XML: municipioED, individuoED,
' atividadeProfissionalED and tipoProfissionalED, which nests an atividadeProfissionalED. Each
' class keeps its values in private fields and exposes them through properties. Every setter
' assigns the field and then raises PropertyChanged through the class's protected
' RaisePropertyChanged. Each serialized property carries an element Order, so XmlSerializer writes
' the elements in a fixed sequence. Every value-type property is paired with an XmlIgnore'd
' xxxSpecified Boolean that decides whether its element is written, and no setter changes its
' partner's flag, so callers must set both.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ProfissionalWS
    
    ''' <summary>
    ''' These attributes apply to every class in this namespace. XmlType places the complex type in
    ''' the service's XML namespace, while Form Unqualified on each property leaves the child
    ''' element names in no namespace. Serializable allows runtime serialization of the fields.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps Visual Studio in code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.procergs.com/")>  _
    Public Class municipioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer starts at 0, so a stored 0 cannot be told apart from "never received" except
        ''' through codMunSedeRegiaoFieldSpecified.
        ''' </summary>
        Private codMunSedeRegiaoField As Integer
        
        ''' <summary>
        ''' This flag starts False on construction, so a new instance writes no codMunSedeRegiao
        ''' element until a caller sets codMunSedeRegiaoSpecified to True.
        ''' </summary>
        Private codMunSedeRegiaoFieldSpecified As Boolean
        
        Private codigoRegiaoField As Integer
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because this field is a reference, Nothing is its absent state and no Specified flag is
        ''' needed: XmlSerializer leaves out a null element when writing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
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
        ''' An SByte holds only -128 to 127, so an incoming k32Inativo element outside that range
        ''' makes deserialization fail rather than wrap.
        ''' </summary>
        Private k32InativoField As SByte
        
        Private k32InativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short holds -32768 to 32767, which limits what k32MunicAfe can receive from XML.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunSedeRegiao() As Integer
            Get
                ' The getter returns the stored value whatever codMunSedeRegiaoSpecified says, so
                ' an element that was absent reads back as 0.
                Return Me.codMunSedeRegiaoField
            End Get
            Set
                ' Assigning here leaves codMunSedeRegiaoSpecified alone. For example, setting
                ' codMunSedeRegiao = 42 without also setting the flag to True still produces XML
                ' with no codMunSedeRegiao element.
                Me.codMunSedeRegiaoField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' It fires after the field is updated, so handlers that read the property see the
                ' new value.
                Me.RaisePropertyChanged("codMunSedeRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunSedeRegiaoSpecified() As Boolean
            Get
                ' XmlSerializer reads this property when writing: False suppresses the
                ' codMunSedeRegiao element entirely, and True writes it even if its value is 0.
                Return Me.codMunSedeRegiaoFieldSpecified
            End Get
            Set
                ' During deserialization XmlSerializer sets this to True for each element it
                ' finds, so a freshly read object reports False only for elements that were
                ' missing.
                Me.codMunSedeRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codMunSedeRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoRegiao() As Integer
            Get
                ' Order runs 0 through 20 across this class's elements. Once any member of a type
                ' uses Order, XmlSerializer requires every serialized member of that type to have
                ' one, so a new property needs a unique Order or the serializer for this type
                ' cannot be built.
                Return Me.codigoRegiaoField
            End Get
            Set
                Me.codigoRegiaoField = value
                Me.RaisePropertyChanged("codigoRegiao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' This returns Nothing when the dadosSessao element was absent from the XML it was
                ' read from.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The event reports only the replacement of the dadosSessao reference itself;
                ' nothing here listens to changes made inside the sessionED.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k32Cep() As Integer
            Get
                ' k32Cep is element 5, and its value is written only when k32CepSpecified is True.
                Return Me.k32CepField
            End Get
            Set
                Me.k32CepField = value
                Me.RaisePropertyChanged("k32Cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CepSpecified() As Boolean
            Get
                ' This flag, not the k32Cep value, decides whether the element appears.
                Return Me.k32CepFieldSpecified
            End Get
            Set
                Me.k32CepFieldSpecified = value
                Me.RaisePropertyChanged("k32CepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k32CepFinal() As Integer
            Get
                ' No code relates k32CepInicial to k32CepFinal. Either may be the larger, and each
                ' has its own Specified flag, so one can be sent without the other.
                Return Me.k32CepFinalField
            End Get
            Set
                Me.k32CepFinalField = value
                Me.RaisePropertyChanged("k32CepFinal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k32CepInicial() As Integer
            Get
                Return Me.k32CepInicialField
            End Get
            Set
                ' Setting k32CepInicial = 90000 while k32CepFinal stays 0 is accepted as is,
                ' because no setter checks one against the other.
                Me.k32CepInicialField = value
                Me.RaisePropertyChanged("k32CepInicial")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k32CodCliente() As String
            Get
                ' k32CodCliente has no Specified partner. Nothing omits the element, while an
                ' empty string writes an empty element, so the two produce different XML.
                Return Me.k32CodClienteField
            End Get
            Set
                Me.k32CodClienteField = value
                Me.RaisePropertyChanged("k32CodCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k32CodMunSede() As Integer
            Get
                ' k32CodMunSede is read separately from codMunSedeRegiao and k32CodMunic; nothing
                ' here copies one into another.
                Return Me.k32CodMunSedeField
            End Get
            Set
                Me.k32CodMunSedeField = value
                Me.RaisePropertyChanged("k32CodMunSede")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k32Inativo() As SByte
            Get
                ' A missing k32Inativo element reads back as 0 with k32InativoSpecified False.
                Return Me.k32InativoField
            End Get
            Set
                ' Assigning converts nothing: under Option Strict Off, a caller passing an Integer
                ' such as 200 fails at run time because it exceeds the SByte range.
                Me.k32InativoField = value
                Me.RaisePropertyChanged("k32Inativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32InativoSpecified() As Boolean
            Get
                Return Me.k32InativoFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when it reads k32Inativo, and callers must set
                ' it to True before sending a value.
                Me.k32InativoFieldSpecified = value
                Me.RaisePropertyChanged("k32InativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k32MunicAfe() As Short
            Get
                ' k32MunicAfe is a Short, so its element is written only while
                ' k32MunicAfeSpecified is True.
                Return Me.k32MunicAfeField
            End Get
            Set
                Me.k32MunicAfeField = value
                Me.RaisePropertyChanged("k32MunicAfe")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k32NomeMunic() As String
            Get
                ' k32NomeMunic is stored exactly as given, with no trimming or case change.
                Return Me.k32NomeMunicField
            End Get
            Set
                Me.k32NomeMunicField = value
                Me.RaisePropertyChanged("k32NomeMunic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k32RegionalAdm() As Short
            Get
                ' k32RegionalAdm is element 16 and, like the other Short, depends on its Specified
                ' flag to be written.
                Return Me.k32RegionalAdmField
            End Get
            Set
                Me.k32RegionalAdmField = value
                Me.RaisePropertyChanged("k32RegionalAdm")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k32Uf() As String
            Get
                ' k32Uf is a free string; no length or format rule is applied here.
                Return Me.k32UfField
            End Get
            Set
                Me.k32UfField = value
                Me.RaisePropertyChanged("k32Uf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicSedeECodRegiao() As String
            Get
                ' This value is held in its own field and is never computed from nomeMunicipioSede
                ' or codigoRegiao, so changing those leaves it untouched.
                Return Me.nomeMunicSedeECodRegiaoField
            End Get
            Set
                Me.nomeMunicSedeECodRegiaoField = value
                Me.RaisePropertyChanged("nomeMunicSedeECodRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeMunicipioSede() As String
            Get
                ' nomeMunicipioSede is likewise independent of k32CodMunSede; no code keeps the
                ' name and the code in step.
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntRegiao() As Integer
            Get
                ' nroIntRegiao is the last element, at Order 20.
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
                ' When this flag is False, the sequence written for this class ends before
                ' nroIntRegiao.
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                ' This flag is set to True during deserialization when nroIntRegiao is present.
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the one notifier for every setter of municipioED. The name passed in is not
        ''' checked against real property names, so a mistyped string reaches handlers unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that if the last handler is removed after the
            ' Nothing test, the call still goes to the copied list and not to Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, so no event-args object is created.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run one after another on the caller's thread. An exception from a
                ' handler comes out of the setter after the field has already been changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.procergs.com/")>  _
    Public Class individuoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In individuoED dadosSessao is element 0, not 2 as in municipioED, because Order
        ''' numbering is separate for each type.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CategAtualField As String
        
        ''' <summary>
        ''' k251CodIndiv starts at 0 and is written only when k251CodIndivSpecified is True.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        ''' <summary>
        ''' A Long is used here, so k251Registro accepts numbers beyond the Integer range.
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
                ' k251CategAtual has no Specified partner; Nothing leaves its element out of the
                ' XML.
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
                ' Setting k251CodIndiv does not change k251CodIndivSpecified; both must be set to
                ' send the value.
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
                ' XmlSerializer consults this flag when writing and sets it when reading.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Nome() As String
            Get
                ' k251Nome is stored without any validation.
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
                ' For example, 12345678901 is stored intact here, though it would overflow an
                ' Integer; it is written only while k251RegistroSpecified is True.
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                ' A missing k251Registro element leaves this False and the value at 0.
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
                ' k251SamdValid is an Integer with the same absent-versus-zero rule as the other
                ' value-type properties.
                Return Me.k251SamdValidField
            End Get
            Set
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
                ' This flag becomes True during deserialization when k251SamdValid is present.
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event belongs to individuoED alone; subscribing to a municipioED does not receive
        ''' these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This copies municipioED's notifier, with the same unchecked property-name string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the Nothing test and the call consistent even if a handler is
            ' removed in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously, and an exception raised by one propagates out of the
                ' setter that triggered it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.procergs.com/")>  _
    Public Class atividadeProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' atividadeProfissionalED has the fewest elements of the four classes: dadosSessao,
        ''' k208Nome and k208TpProfis.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k208NomeField As String
        
        ''' <summary>
        ''' k208TpProfis is a Short, with its partner flag declared next.
        ''' </summary>
        Private k208TpProfisField As Short
        
        Private k208TpProfisFieldSpecified As Boolean
        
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
        Public Property k208Nome() As String
            Get
                ' k208Nome is written as an empty element for an empty string and left out for
                ' Nothing.
                Return Me.k208NomeField
            End Get
            Set
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set
                ' Assigning k208TpProfis does not set k208TpProfisSpecified, so the element stays
                ' out of the XML until the flag is True.
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                ' When this is False, XmlSerializer writes k208Nome as the last element it sends
                ' for this type.
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set
                ' The flag is raised through the same notifier as the value, so handlers see two
                ' separate events when a caller sets both.
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event covers only changes to this object's own fields.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaisePropertyChanged is Protected, so a derived class can raise notifications under any
        ''' name it chooses.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy means the Nothing test and the call use the same delegate list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run on the caller's thread before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.procergs.com/")>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This nested object is written as child element 0 of tipoProfissionalED, and Nothing
        ''' leaves out the whole nested element.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' k206CodCliente is a string, so it has no Specified flag, unlike the numeric fields of
        ''' this class.
        ''' </summary>
        Private k206CodClienteField As String
        
        Private k206DocIdentField As String
        
        Private k206NomeField As String
        
        ''' <summary>
        ''' k206SamdHomol, k206SamdVen and k206SamdVenGad are three separate Integers, each with its
        ''' own flag; no code relates them.
        ''' </summary>
        Private k206SamdHomolField As Integer
        
        Private k206SamdHomolFieldSpecified As Boolean
        
        Private k206SamdVenField As Integer
        
        Private k206SamdVenFieldSpecified As Boolean
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        ''' <summary>
        ''' k206Situacao and k206Status are both SByte values limited to -128 to 127.
        ''' </summary>
        Private k206SituacaoField As SByte
        
        Private k206SituacaoFieldSpecified As Boolean
        
        Private k206StatusField As SByte
        
        Private k206StatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' k206TpProfis is stored here independently of atividadeProfissionalED.k208TpProfis; no
        ''' code keeps the two equal.
        ''' </summary>
        Private k206TpProfisField As Short
        
        Private k206TpProfisFieldSpecified As Boolean
        
        Private k206UfDocIdentField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                ' The getter returns the nested object held in the field, so changes made through
                ' it affect this tipoProfissionalED's serialized output.
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                ' Only replacing the nested object raises this event. Edits to the nested object's
                ' own properties raise PropertyChanged on that object, and tipoProfissionalED does
                ' not subscribe to them.
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                ' k206DocIdent and k206UfDocIdent are stored separately, and no code checks one
                ' against the other.
                Return Me.k206DocIdentField
            End Get
            Set
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k206Nome() As String
            Get
                Return Me.k206NomeField
            End Get
            Set
                Me.k206NomeField = value
                Me.RaisePropertyChanged("k206Nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set
                ' Setting k206SamdHomol alone still omits the element until k206SamdHomolSpecified
                ' is set to True.
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdHomolSpecified() As Boolean
            Get
                Return Me.k206SamdHomolFieldSpecified
            End Get
            Set
                Me.k206SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdHomolSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set
                ' Like the other Integers, k206SamdVen reads back as 0 when its element is
                ' missing.
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenSpecified() As Boolean
            Get
                Return Me.k206SamdVenFieldSpecified
            End Get
            Set
                Me.k206SamdVenFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                ' k206SamdVenGad is element 7, and its presence is controlled by
                ' k206SamdVenGadSpecified.
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                ' A missing k206Situacao element gives 0 with k206SituacaoSpecified False.
                Return Me.k206SituacaoField
            End Get
            Set
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                ' XmlSerializer sets this to True for each k206Situacao element it reads.
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                ' k206Status is kept separate from k206Situacao; assigning one does not touch the
                ' other or its flag.
                Return Me.k206StatusField
            End Get
            Set
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206StatusSpecified() As Boolean
            Get
                Return Me.k206StatusFieldSpecified
            End Get
            Set
                Me.k206StatusFieldSpecified = value
                Me.RaisePropertyChanged("k206StatusSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                ' k206TpProfis is a Short; an incoming value outside -32768 to 32767 makes
                ' deserialization fail.
                Return Me.k206TpProfisField
            End Get
            Set
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206TpProfisSpecified() As Boolean
            Get
                Return Me.k206TpProfisFieldSpecified
            End Get
            Set
                Me.k206TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k206TpProfisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                ' k206UfDocIdent is the last element, at Order 11, and is left out of the XML when
                ' it is Nothing.
                Return Me.k206UfDocIdentField
            End Get
            Set
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to this event are not told of changes inside the nested
        ''' atividadeProfissionalED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' tipoProfissionalED has its own notifier with the same pattern as the other three
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the hidden event field once guards the call below against a handler list
            ' that empties after the test.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A handler's exception surfaces from the property setter, after the new value is
                ' already stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
