' Four XML-serializable data classes hold plain values: municipioED, tipoProfissionalED,
' atividadeProfissionalED and telefoneED. XmlSerializer writes and reads these values as child
' elements, and each type uses the namespace given in its XmlType attribute. Every setter stores
' its value and then raises PropertyChanged with the property's own name, so bound consumers see
' each assignment. Each value-type element has a matching ...Specified flag that XmlSerializer
' ignores as data but uses to decide whether that element is written, so callers must set both.
' tipoProfissionalED nests an atividadeProfissionalED, and all four classes carry a sessionED in a
' dadosSessao element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' The XmlType namespace here is shared with the other three classes, so all four types belong
    ''' to the same schema namespace. DesignerCategory("code") keeps Visual Studio from trying to
    ''' open the class in a designer surface.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class municipioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer fields start at 0, and a received 0 looks the same as no value at all. Only the
        ''' paired ...FieldSpecified flag records whether the element was actually present or should
        ''' be sent.
        ''' </summary>
        Private codMunSedeRegiaoField As Integer
        
        ''' <summary>
        ''' Stays False until a caller sets codMunSedeRegiaoSpecified or the deserializer finds the
        ''' element, so a fresh instance sends no codMunSedeRegiao element.
        ''' </summary>
        Private codMunSedeRegiaoFieldSpecified As Boolean
        
        Private codigoRegiaoField As Integer
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference field with no Specified partner: while it is Nothing the serializer leaves
        ''' the dadosSessao element out entirely.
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
        ''' SByte holds only -128 to 127, so whatever the service sends for this element must fit
        ''' that range or deserialization fails.
        ''' </summary>
        Private k32InativoField As SByte
        
        Private k32InativoFieldSpecified As Boolean
        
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
        ''' XmlSerializer writes elements in ascending Order, and once any member has an Order every
        ''' serialized member must have one. A new property therefore needs its own unique Order, or
        ''' building a serializer for the type throws InvalidOperationException. Unqualified form
        ''' writes the child element names without a namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunSedeRegiao() As Integer
            Get
                Return Me.codMunSedeRegiaoField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads
                ' codMunSedeRegiao already sees the new value. The event fires on every
                ' assignment, even when the value is unchanged.
                Me.codMunSedeRegiaoField = value
                Me.RaisePropertyChanged("codMunSedeRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codMunSedeRegiao by name. When the flag is False the
        ''' element is skipped on write, and on read the serializer sets it True if the element
        ''' appears. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunSedeRegiaoSpecified() As Boolean
            Get
                Return Me.codMunSedeRegiaoFieldSpecified
            End Get
            Set
                ' Setting the flag leaves codMunSedeRegiaoField untouched. Clearing it hides the
                ' stored value from serialization without resetting it, and setting it True later
                ' sends whatever value was last stored.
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
        ''' Serialized as a nested element whose children follow sessionED's own layout. Each of the
        ''' four classes has its own dadosSessao, and nothing here shares or copies one instance
        ''' between them.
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
        ''' Strings have no Specified flag: a value of Nothing omits the element, while an empty
        ''' string is still written as an empty element, so the two reach the receiver differently.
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
        ''' For example, setting k32Cep = 12345 without also setting k32CepSpecified = True leaves
        ''' the element out of the request, so the receiver sees no k32Cep at all rather than 12345.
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
        ''' k32CepFinal and k32CepInicial are stored independently; this class does not compare them
        ''' or enforce any ordering between them.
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
        
        ''' <summary>
        ''' Like every Specified flag here, this one must be set explicitly; assigning k32CepFinal
        ''' does not set it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Placed at Order 7, after k32CepFinal at Order 6, so on the wire the final element comes
        ''' before the initial one.
        ''' </summary>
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
        ''' Held as a string, so its contents pass through unchanged; an unset value is omitted
        ''' rather than sent as empty.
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
        
        ''' <summary>
        ''' k32CodMunSede and k32CodMunic are separate Integer elements each with its own flag;
        ''' sending one does not imply or fill in the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Follows the same value-plus-flag pattern: default 0, hidden until
        ''' k32CodProxLogrSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored as Integer, so values are limited to the Int32 range; a larger number in the
        ''' incoming XML makes deserialization fail.
        ''' </summary>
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
        ''' Option Strict Off lets an Integer be assigned here without a cast, but the implicit
        ''' conversion throws OverflowException at run time for any value outside -128 to 127.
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
        ''' A Short property: the same implicit-narrowing rule applies, so values outside -32768 to
        ''' 32767 throw when converted during assignment.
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
        ''' k32NomeMunic has no Specified partner because it is a string; Nothing is the only way to
        ''' leave it out.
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
        ''' k32RegionalAdm is a Short like k32MunicAfe, with its own independent flag,
        ''' k32RegionalAdmSpecified.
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
        ''' Two-letter or otherwise, whatever string is assigned is sent as is; no length or case
        ''' check happens here.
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
        ''' This string is not built from nomeMunicipioSede or codigoRegiao by this class. It holds
        ''' only what a caller assigns or the deserializer reads, so it can disagree with those
        ''' fields.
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
        
        ''' <summary>
        ''' Independent of k32CodMunSede and codMunSedeRegiao; updating one does not refresh the
        ''' others.
        ''' </summary>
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
        ''' Highest Order in municipioED, so it is the last element written; a property added after
        ''' it must use 21 or above to keep the existing sequence.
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
        ''' Handlers run synchronously inside each setter on the caller's thread. If a handler
        ''' throws, the exception leaves the setter after the field has already changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can signal changes under any property name. RaiseEvent does
        ''' nothing when no handler is attached, and each call allocates a fresh
        ''' PropertyChangedEventArgs.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same namespace as municipioED; the attribute order differs from the other classes but has no
    ''' effect on behavior.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tipoProfissionalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to a nested object. Replacing the whole object raises PropertyChanged
        ''' here, but edits made inside the nested object raise only on that object's own event, not
        ''' on this one.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        Private dadosSessaoField As sessionED
        
        Private k206CodClienteField As String
        
        ''' <summary>
        ''' k206DocIdent and k206UfDocIdent are separate strings at Order 3 and Order 11; neither is
        ''' checked against the other.
        ''' </summary>
        Private k206DocIdentField As String
        
        Private k206NomeField As String
        
        ''' <summary>
        ''' k206SamdHomol, k206SamdVen and k206SamdVenGad are three separate Integer elements. Each
        ''' needs its own Specified flag set to be sent.
        ''' </summary>
        Private k206SamdHomolField As Integer
        
        Private k206SamdHomolFieldSpecified As Boolean
        
        Private k206SamdVenField As Integer
        
        Private k206SamdVenFieldSpecified As Boolean
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        ''' <summary>
        ''' k206Situacao and k206Status are both SByte with separate flags. Any value outside -128
        ''' to 127 fails on conversion or deserialization.
        ''' </summary>
        Private k206SituacaoField As SByte
        
        Private k206SituacaoFieldSpecified As Boolean
        
        Private k206StatusField As SByte
        
        Private k206StatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class copies this value to atividadeProfissionalED.k208TpProfis or
        ''' checks the two against each other.
        ''' </summary>
        Private k206TpProfisField As Short
        
        Private k206TpProfisFieldSpecified As Boolean
        
        Private k206UfDocIdentField As String
        
        ''' <summary>
        ''' Written first as a child element named atividadeProfissionalED, which contains that
        ''' object's own elements in its own Order. A value of Nothing omits the whole nested
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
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
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                Return Me.k206DocIdentField
            End Get
            Set
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' A value assigned here stays invisible in the XML until k206SamdHomolSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Option Strict Off allows implicit narrowing into this SByte, so an oversized Integer
        ''' compiles but throws OverflowException when assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                Return Me.k206SituacaoField
            End Get
            Set
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                Return Me.k206StatusField
            End Get
            Set
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Short property: values outside -32768 to 32767 cannot be stored, and the flag below must
        ''' be True for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                Return Me.k206TpProfisField
            End Get
            Set
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Last element of tipoProfissionalED at Order 11; it is a string, so it has no Specified
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                Return Me.k206UfDocIdentField
            End Get
            Set
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event on the nested atividadeProfissionalED; a listener that needs
        ''' changes from both objects has to subscribe to each.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raise pattern as the other classes: a new args object on every call, and a silent
        ''' no-op when nobody is subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Smallest of the four classes: only three serialized elements, and k208TpProfis is its only
    ''' value-type element needing a flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class atividadeProfissionalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Even when this object is nested inside tipoProfissionalED, it keeps its own dadosSessao
        ''' element, separate from the outer object's one.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k208NomeField As String
        
        Private k208TpProfisField As Short
        
        Private k208TpProfisFieldSpecified As Boolean
        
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
        ''' A null k208Nome omits the element, so the nested object can be sent carrying only
        ''' k208TpProfis.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Default 0 is only sent when k208TpProfisSpecified is True, so a receiver can tell an
        ''' unset value from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only for changes made to this object's own properties, not for changes to the
        ''' tipoProfissionalED that contains it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same namespace and the same value-plus-flag pattern as the other classes; k193Seq
    ''' is its only element with a Specified flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class telefoneED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private k193CodEmpresaField As String
        
        ''' <summary>
        ''' k193Ddd, k193NroFone and k193NroRamal are strings, so leading zeros and any separators
        ''' are kept exactly as assigned; no format check happens here.
        ''' </summary>
        Private k193DddField As String
        
        Private k193NroFoneField As String
        
        Private k193NroRamalField As String
        
        ''' <summary>
        ''' The only numeric field in telefoneED; it stays unsent until k193SeqFieldSpecified
        ''' becomes True.
        ''' </summary>
        Private k193SeqField As Short
        
        Private k193SeqFieldSpecified As Boolean
        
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
        ''' Sent as a string at Order 1, right after dadosSessao; nothing here ties it to any other
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k193CodEmpresa() As String
            Get
                Return Me.k193CodEmpresaField
            End Get
            Set
                Me.k193CodEmpresaField = value
                Me.RaisePropertyChanged("k193CodEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k193Ddd() As String
            Get
                Return Me.k193DddField
            End Get
            Set
                Me.k193DddField = value
                Me.RaisePropertyChanged("k193Ddd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k193NroFone() As String
            Get
                Return Me.k193NroFoneField
            End Get
            Set
                Me.k193NroFoneField = value
                Me.RaisePropertyChanged("k193NroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' A null k193NroRamal drops the element, while an empty string sends an empty element, so
        ''' callers should choose deliberately between the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k193NroRamal() As String
            Get
                Return Me.k193NroRamalField
            End Get
            Set
                Me.k193NroRamalField = value
                Me.RaisePropertyChanged("k193NroRamal")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, so sequence values above 32767 cannot be stored; with Option Strict Off, a larger
        ''' Integer assigned here throws OverflowException at run time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k193Seq() As Short
            Get
                Return Me.k193SeqField
            End Get
            Set
                Me.k193SeqField = value
                Me.RaisePropertyChanged("k193Seq")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k193SeqSpecified() As Boolean
            Get
                Return Me.k193SeqFieldSpecified
            End Get
            Set
                Me.k193SeqFieldSpecified = value
                Me.RaisePropertyChanged("k193SeqSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive "k193SeqSpecified" as a separate notification from "k193Seq",
        ''' because setting one does not raise for the other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so a handler shared across many telefoneED instances can
            ' tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
