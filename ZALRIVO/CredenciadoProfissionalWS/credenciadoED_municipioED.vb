' Defines two XML-serializable data classes: credenciadoED holds a record of scalar values,
' repeated child arrays of profissionalED, telefoneED and veiculoED, and one nested municipioED,
' while municipioED holds its own scalar values. XmlSerializer fills the public properties on read
' and reads them back on write, placing elements in the sequence fixed by each Order number. Every
' value-type field is paired with a Boolean Specified flag that decides whether its element is
' written and records whether it was present when read, so callers must set value and flag
' together. Each setter stores its value and then calls RaisePropertyChanged with the property's
' name, so bound views or other listeners can react to every assignment.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Serializable allows runtime binary serialization of the fields, XmlType places the type in
    ''' the service's XML namespace, DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory code makes the IDE open the file in code view rather than a
    ''' designer. A new instance has every number at 0 with its flag False and every reference
    ''' Nothing, so serializing it untouched writes an element with no children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class credenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every value-type field below, this defaults to 0, and a real 0 cannot be told apart
        ''' from an unset value except through the matching Specified flag.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        ''' <summary>
        ''' True means the anoRegiao element is written on serialization and, after deserialization,
        ''' that the element was present in the incoming XML. False combined with a value of 0 means
        ''' the element was absent.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays such as this hold repeated child elements. The reference is kept exactly as
        ''' given, so when a caller edits an item inside the array in place, the class sees no
        ''' change and raises no PropertyChanged.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' This nested sessionED element is not marked nullable, so a Nothing reference is simply
        ''' left out of the output rather than written as a nil element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descRegionalField As String
        
        ''' <summary>
        ''' Stored as a 32-bit Integer, so leading zeros in the source text are lost. For example,
        ''' an element containing 01310100 is read as 1310100 and written back as 1310100. Any
        ''' number above 2,147,483,647 cannot be held here.
        ''' </summary>
        Private k200CepField As Integer
        
        Private k200CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held in a 64-bit Long rather than an Integer, so numbers wider than ten digits still
        ''' fit. For example, 12345678000190 exceeds the Integer maximum of 2,147,483,647 but lies
        ''' well inside the Long range.
        ''' </summary>
        Private k200CgcNroField As Long
        
        Private k200CgcNroFieldSpecified As Boolean
        
        Private k200CodClienteField As String
        
        Private k200CodLogrField As Integer
        
        Private k200CodLogrFieldSpecified As Boolean
        
        Private k200CodMunicField As Integer
        
        Private k200CodMunicFieldSpecified As Boolean
        
        Private k200ComplField As String
        
        ''' <summary>
        ''' SByte maps to the xs:byte schema type, so valid values run from -128 to 127. Incoming
        ''' XML outside that range makes deserialization fail instead of being clipped.
        ''' </summary>
        Private k200IndRestricField As SByte
        
        Private k200IndRestricFieldSpecified As Boolean
        
        Private k200NomeAbrevField As String
        
        Private k200NomeRespNField As String
        
        Private k200NroField As String
        
        ''' <summary>
        ''' Short maps to xs:short, limiting values to -32,768 through 32,767 on both read and
        ''' write.
        ''' </summary>
        Private k200RegionalField As Short
        
        Private k200RegionalFieldSpecified As Boolean
        
        Private k200RzSocialField As String
        
        Private k200SamVenctoField As Integer
        
        Private k200SamVenctoFieldSpecified As Boolean
        
        Private k200SamdHomolField As Integer
        
        Private k200SamdHomolFieldSpecified As Boolean
        
        Private k200SamdVenGadField As Integer
        
        Private k200SamdVenGadFieldSpecified As Boolean
        
        Private k200SituacaoField As SByte
        
        Private k200SituacaoFieldSpecified As Boolean
        
        Private k200TipoEmpresaField As SByte
        
        Private k200TipoEmpresaFieldSpecified As Boolean
        
        Private k200TpCredenField As Short
        
        Private k200TpCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested record serializes its own fields and flags on its own terms. Nothing in this
        ''' class copies k200CodMunic into municipioED.k32CodMunic or the reverse, so the two can
        ''' disagree.
        ''' </summary>
        Private municipioEDField As municipioED
        
        ''' <summary>
        ''' municipioED also carries a nroIntRegiao with its own flag. The two are stored
        ''' separately, and this code keeps no relation between them.
        ''' </summary>
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        Private profissionaisDesvinculadosField() As profissionalED
        
        Private profissionaisVinculadosField() As profissionalED
        
        ''' <summary>
        ''' Like the other arrays here, telefoneED is read and written as a flat run of sibling
        ''' elements with no wrapper element around them.
        ''' </summary>
        Private telefoneEDField() As telefoneED
        
        Private veiculosDesvinculadosField() As veiculoED
        
        Private veiculosVinculadosField() As veiculoED
        
        ''' <summary>
        ''' Order fixes this element's position in the XML sequence. XmlSerializer requires that
        ''' once any member of a type uses Order, every serialized member does, so a new property
        ''' added here needs the next free number. Unqualified form writes the element name without
        ''' a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                ' The setter stores the value but leaves anoRegiaoSpecified alone. Assigning, say,
                ' 7 without also setting anoRegiaoSpecified to True therefore leaves the value out
                ' of the next serialization.
                Me.anoRegiaoField = value
                ' The event fires even when the new value equals the old one, because no
                ' comparison is made before RaisePropertyChanged.
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with anoRegiao
        ''' purely by the name plus the suffix Specified, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                ' Changing the flag raises a separate notification under the name
                ' anoRegiaoSpecified, distinct from the one raised for the value.
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With an element name and IsNullable on an array, each item is written as its own
        ''' cafPenalidades element. An item that is Nothing becomes an element marked xsi:nil, while
        ''' a Nothing array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                Return Me.cafPenalidadesField
            End Get
            Set
                ' The array reference is stored as is, so afterwards the caller and this object
                ' share the same array.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k200Cep() As Integer
            Get
                Return Me.k200CepField
            End Get
            Set
                Me.k200CepField = value
                Me.RaisePropertyChanged("k200Cep")
            End Set
        End Property
        
        ''' <summary>
        ''' When the incoming XML lacks a k200Cep element, this flag stays False and k200Cep stays
        ''' 0. When the element is present, XmlSerializer sets the flag True, even if the value read
        ''' is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200CepSpecified() As Boolean
            Get
                Return Me.k200CepFieldSpecified
            End Get
            Set
                Me.k200CepFieldSpecified = value
                Me.RaisePropertyChanged("k200CepSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k200CgcNro() As Long
            Get
                Return Me.k200CgcNroField
            End Get
            Set
                Me.k200CgcNroField = value
                Me.RaisePropertyChanged("k200CgcNro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200CgcNroSpecified() As Boolean
            Get
                Return Me.k200CgcNroFieldSpecified
            End Get
            Set
                Me.k200CgcNroFieldSpecified = value
                Me.RaisePropertyChanged("k200CgcNroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members need no Specified flag, because a Nothing value is omitted from the
        ''' output and so already marks absence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k200CodCliente() As String
            Get
                Return Me.k200CodClienteField
            End Get
            Set
                Me.k200CodClienteField = value
                Me.RaisePropertyChanged("k200CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k200CodLogr() As Integer
            Get
                Return Me.k200CodLogrField
            End Get
            Set
                Me.k200CodLogrField = value
                Me.RaisePropertyChanged("k200CodLogr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200CodLogrSpecified() As Boolean
            Get
                Return Me.k200CodLogrFieldSpecified
            End Get
            Set
                Me.k200CodLogrFieldSpecified = value
                Me.RaisePropertyChanged("k200CodLogrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k200CodMunic() As Integer
            Get
                Return Me.k200CodMunicField
            End Get
            Set
                Me.k200CodMunicField = value
                Me.RaisePropertyChanged("k200CodMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200CodMunicSpecified() As Boolean
            Get
                Return Me.k200CodMunicFieldSpecified
            End Get
            Set
                Me.k200CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k200CodMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k200Compl() As String
            Get
                Return Me.k200ComplField
            End Get
            Set
                Me.k200ComplField = value
                Me.RaisePropertyChanged("k200Compl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k200IndRestric() As SByte
            Get
                Return Me.k200IndRestricField
            End Get
            Set
                Me.k200IndRestricField = value
                Me.RaisePropertyChanged("k200IndRestric")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200IndRestricSpecified() As Boolean
            Get
                Return Me.k200IndRestricFieldSpecified
            End Get
            Set
                Me.k200IndRestricFieldSpecified = value
                Me.RaisePropertyChanged("k200IndRestricSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k200NomeAbrev() As String
            Get
                Return Me.k200NomeAbrevField
            End Get
            Set
                Me.k200NomeAbrevField = value
                Me.RaisePropertyChanged("k200NomeAbrev")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k200NomeRespN() As String
            Get
                Return Me.k200NomeRespNField
            End Get
            Set
                Me.k200NomeRespNField = value
                Me.RaisePropertyChanged("k200NomeRespN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k200Nro() As String
            Get
                Return Me.k200NroField
            End Get
            Set
                Me.k200NroField = value
                Me.RaisePropertyChanged("k200Nro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k200Regional() As Short
            Get
                Return Me.k200RegionalField
            End Get
            Set
                Me.k200RegionalField = value
                Me.RaisePropertyChanged("k200Regional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200RegionalSpecified() As Boolean
            Get
                Return Me.k200RegionalFieldSpecified
            End Get
            Set
                Me.k200RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k200RegionalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k200RzSocial() As String
            Get
                Return Me.k200RzSocialField
            End Get
            Set
                Me.k200RzSocialField = value
                Me.RaisePropertyChanged("k200RzSocial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k200SamVencto() As Integer
            Get
                Return Me.k200SamVenctoField
            End Get
            Set
                Me.k200SamVenctoField = value
                Me.RaisePropertyChanged("k200SamVencto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200SamVenctoSpecified() As Boolean
            Get
                Return Me.k200SamVenctoFieldSpecified
            End Get
            Set
                Me.k200SamVenctoFieldSpecified = value
                Me.RaisePropertyChanged("k200SamVenctoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k200SamdHomol() As Integer
            Get
                Return Me.k200SamdHomolField
            End Get
            Set
                Me.k200SamdHomolField = value
                Me.RaisePropertyChanged("k200SamdHomol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200SamdHomolSpecified() As Boolean
            Get
                Return Me.k200SamdHomolFieldSpecified
            End Get
            Set
                Me.k200SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k200SamdHomolSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k200SamdVenGad() As Integer
            Get
                Return Me.k200SamdVenGadField
            End Get
            Set
                Me.k200SamdVenGadField = value
                Me.RaisePropertyChanged("k200SamdVenGad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200SamdVenGadSpecified() As Boolean
            Get
                Return Me.k200SamdVenGadFieldSpecified
            End Get
            Set
                Me.k200SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k200SamdVenGadSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k200Situacao() As SByte
            Get
                Return Me.k200SituacaoField
            End Get
            Set
                Me.k200SituacaoField = value
                Me.RaisePropertyChanged("k200Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200SituacaoSpecified() As Boolean
            Get
                Return Me.k200SituacaoFieldSpecified
            End Get
            Set
                Me.k200SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k200SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k200TipoEmpresa() As SByte
            Get
                Return Me.k200TipoEmpresaField
            End Get
            Set
                Me.k200TipoEmpresaField = value
                Me.RaisePropertyChanged("k200TipoEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200TipoEmpresaSpecified() As Boolean
            Get
                Return Me.k200TipoEmpresaFieldSpecified
            End Get
            Set
                Me.k200TipoEmpresaFieldSpecified = value
                Me.RaisePropertyChanged("k200TipoEmpresaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k200TpCreden() As Short
            Get
                Return Me.k200TpCredenField
            End Get
            Set
                Me.k200TpCredenField = value
                Me.RaisePropertyChanged("k200TpCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k200TpCredenSpecified() As Boolean
            Get
                Return Me.k200TpCredenFieldSpecified
            End Get
            Set
                Me.k200TpCredenFieldSpecified = value
                Me.RaisePropertyChanged("k200TpCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a municipioED instance links it by reference. Its own PropertyChanged events
        ''' are not relayed through this object, so a listener on credenciadoED does not hear edits
        ''' made inside the nested record.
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
        ''' Order 24 and 25 place every profissionaisDesvinculados element before any
        ''' profissionaisVinculados element in the output. Swapping these numbers changes the
        ''' element sequence written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("profissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=24)>  _
        Public Property profissionaisDesvinculados() As profissionalED()
            Get
                Return Me.profissionaisDesvinculadosField
            End Get
            Set
                Me.profissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("profissionaisDesvinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("profissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=25)>  _
        Public Property profissionaisVinculados() As profissionalED()
            Get
                Return Me.profissionaisVinculadosField
            End Get
            Set
                Me.profissionaisVinculadosField = value
                Me.RaisePropertyChanged("profissionaisVinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("telefoneED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property telefoneED() As telefoneED()
            Get
                Return Me.telefoneEDField
            End Get
            Set
                Me.telefoneEDField = value
                Me.RaisePropertyChanged("telefoneED")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the array raises one PropertyChanged for the whole list. Because arrays cannot
        ''' grow in place, adding an item means building a new array and assigning it here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("veiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=27)>  _
        Public Property veiculosDesvinculados() As veiculoED()
            Get
                Return Me.veiculosDesvinculadosField
            End Get
            Set
                Me.veiculosDesvinculadosField = value
                Me.RaisePropertyChanged("veiculosDesvinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("veiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=28)>  _
        Public Property veiculosVinculados() As veiculoED()
            Get
                Return Me.veiculosVinculadosField
            End Get
            Set
                Me.veiculosVinculadosField = value
                Me.RaisePropertyChanged("veiculosVinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared with the interface's handler type so subscribers can attach
        ''' through INotifyPropertyChanged. With no subscribers, RaiseEvent does nothing, so setters
        ''' work before anyone listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this helper after writing its field, so listeners always read the new
        ''' value. Because it is Protected, a subclass can also raise notifications for its own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, and the event arguments carry only the property name as passed. A
            ' misspelled name is still raised without error, so names must match the property
            ' exactly for bindings to refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' These are the same serialization attributes as on credenciadoED, in a different order, which
    ''' has no effect. The type shares the same XML namespace, so when nested under credenciadoED
    ''' its child elements are likewise written unqualified.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class municipioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in credenciadoED, every value-type field here is paired with a FieldSpecified Boolean
        ''' that starts False. Values and flags change only through their own setters, never each
        ''' other's.
        ''' </summary>
        Private codMunSedeRegiaoField As Integer
        
        Private codMunSedeRegiaoFieldSpecified As Boolean
        
        Private codigoRegiaoField As Integer
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is independent of credenciadoED.dadosSessao. A credenciadoED and its nested
        ''' municipioED can hold different sessionED references, or one of them can be Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoRegiaoField As String
        
        Private descricaoRegionalField As String
        
        ''' <summary>
        ''' The same Integer storage rules apply here as for k200Cep: leading zeros are dropped, and
        ''' values must fit within 32 bits.
        ''' </summary>
        Private k32CepField As Integer
        
        Private k32CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' k32CepFinal and k32CepInicial are independent values with independent flags. Nothing in
        ''' this class checks that the initial value is not greater than the final one, or that both
        ''' flags are set together.
        ''' </summary>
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
        ''' As an SByte, the serialized value is limited to -128 through 127. The class attaches no
        ''' meaning to any particular value.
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
        ''' Numbering restarts at 0 here because Order applies only within each type's own element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunSedeRegiao() As Integer
            Get
                Return Me.codMunSedeRegiaoField
            End Get
            Set
                Me.codMunSedeRegiaoField = value
                Me.RaisePropertyChanged("codMunSedeRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunSedeRegiaoSpecified() As Boolean
            Get
                Return Me.codMunSedeRegiaoFieldSpecified
            End Get
            Set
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
        ''' Order 6 writes k32CepFinal before k32CepInicial at Order 7, so in the XML the final
        ''' element precedes the initial one.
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
        ''' Like the other String members, this has no Specified companion; a Nothing value omits
        ''' the element.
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
        ''' Any string is accepted; nothing here limits its length or checks its characters.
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
        ''' This is stored as its own string. The class does not build it from nomeMunicipioSede or
        ''' codigoRegiao, so changing those leaves this value as it was.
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
        ''' With Order 20, this is the last element written for the type.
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
        ''' This event is separate from the one on credenciadoED, so a listener must subscribe to
        ''' each object it wants to follow.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This follows the same pattern as in credenciadoED: it is called after the field write
        ''' with no equality check, so assigning the same value twice fires the event twice.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
