' Four data classes hold values that XmlSerializer reads from and writes to XML, mapping each
' public property to an unqualified child element in the sequence set by its Order value. Every
' setter stores the value in its private field and then raises PropertyChanged with the property's
' name, so any listener learns of every assignment. Each Integer, Short and SByte member is paired
' with an XmlIgnore'd Specified flag that decides whether the element is written and records
' whether it was read, so callers must set a value and its flag together. All four types hold a
' sessionED under dadosSessao, and encaminhamentoED also nests an obsEncaminhamentoED.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inspecao.example/")>  _
    Partial Public Class tipoResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified companion: XmlSerializer leaves
        ''' the element out while the reference is Nothing and writes it once one is assigned.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as a String, so any text is accepted. No parsing or validation of the indicator
        ''' happens in this class.
        ''' </summary>
        Private indDestinoObrigatorioField As String
        
        ''' <summary>
        ''' Value and flag travel as a pair. The nroIntTipoResultado element is emitted only while
        ''' nroIntTipoResultadoSpecified is True, so a value of 7 with the flag False produces no
        ''' element at all.
        ''' </summary>
        Private nroIntTipoResultadoField As Integer
        
        ''' <summary>
        ''' Backs nroIntTipoResultadoSpecified. XmlSerializer finds the flag through that property
        ''' name, the member name plus the suffix Specified, not through this field's name.
        ''' </summary>
        Private nroIntTipoResultadoFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        ''' <summary>
        ''' Starts as False, so a freshly built instance omits seqAtu from the output even after
        ''' seqAtu has been assigned, until this flag is also set.
        ''' </summary>
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the same reference is stored again,
                ' because no equality check comes before the raise.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                ' Handlers run synchronously inside the setter. An exception thrown by a handler
                ' reaches whoever assigned descricao, and by then the field has already changed.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDestinoObrigatorio() As String
            Get
                Return Me.indDestinoObrigatorioField
            End Get
            Set
                Me.indDestinoObrigatorioField = value
                Me.RaisePropertyChanged("indDestinoObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoResultado() As Integer
            Get
                Return Me.nroIntTipoResultadoField
            End Get
            Set
                ' Assigning the number leaves nroIntTipoResultadoSpecified untouched. Because
                ' Option Strict is Off, a Long such as 3000000000 assigned here compiles, is
                ' narrowed implicitly, and throws OverflowException at run time.
                Me.nroIntTipoResultadoField = value
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads XML that contains the nroIntTipoResultado element, it
                ' sets this flag to True. If the element is missing, the flag stays False and the
                ' number stays 0, which is the only way to tell absent from zero.
                Me.nroIntTipoResultadoFieldSpecified = value
                ' The flag raises PropertyChanged under its own name, so a caller that sets both
                ' value and flag produces two separate notifications.
                Me.RaisePropertyChanged("nroIntTipoResultadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' Order 4 puts seqAtu last among this type's elements; the flag below decides
                ' whether it appears at all.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Each of the four classes declares its own event and raiser rather than sharing a base,
        ''' so a listener must subscribe on every instance it watches.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications as well. The name passed must match the
        ''' property name exactly, because listeners compare strings.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. An instance that XmlSerializer
            ' creates while reading therefore fires into an empty list until something subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inspecao.example/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class municipioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codMunSedeRegiao is element 0. Order values run from 0 through 20 across this type's
        ''' twenty-one serialized members, and the XML is written in that sequence.
        ''' </summary>
        Private codMunSedeRegiaoField As Integer
        
        ''' <summary>
        ''' Like every Specified field here, it defaults to False, so the paired number is left out
        ''' of the output until a caller sets the flag.
        ''' </summary>
        Private codMunSedeRegiaoFieldSpecified As Boolean
        
        Private codigoRegiaoField As Integer
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' In this type dadosSessao is element 2, not element 0 as in tipoResultadoED, so its
        ''' position in the XML differs from type to type.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoRegiaoField As String
        
        Private descricaoRegionalField As String
        
        ''' <summary>
        ''' Stored as an Integer, so leading zeros in a code written as text are lost: 01234 is held
        ''' and serialized as 1234.
        ''' </summary>
        Private k32CepField As Integer
        
        Private k32CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' CepFinal comes before CepInicial in element order (6, then 7). Nothing in this class
        ''' checks that the initial value is not above the final one.
        ''' </summary>
        Private k32CepFinalField As Integer
        
        Private k32CepFinalFieldSpecified As Boolean
        
        Private k32CepInicialField As Integer
        
        Private k32CepInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, so it has no Specified flag; Nothing omits the element, and an empty string
        ''' still writes one.
        ''' </summary>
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
        ''' SByte covers -128 to 127. With Option Strict Off, an Integer 200 assigned to k32Inativo
        ''' compiles and fails at run time with OverflowException.
        ''' </summary>
        Private k32InativoField As SByte
        
        Private k32InativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short covers -32768 to 32767, so k32MunicAfe and k32RegionalAdm reject a value such as
        ''' 40000 at run time in the same way.
        ''' </summary>
        Private k32MunicAfeField As Short
        
        Private k32MunicAfeFieldSpecified As Boolean
        
        Private k32NomeMunicField As String
        
        Private k32RegionalAdmField As Short
        
        Private k32RegionalAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' No length or format check is applied; any string is stored and serialized as given.
        ''' </summary>
        Private k32UfField As String
        
        ''' <summary>
        ''' Stored as a separate string. Nothing here builds it from nomeMunicipioSede and
        ''' codigoRegiao, so the three can disagree if they are set independently.
        ''' </summary>
        Private nomeMunicSedeECodRegiaoField As String
        
        Private nomeMunicipioSedeField As String
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunSedeRegiao() As Integer
            Get
                Return Me.codMunSedeRegiaoField
            End Get
            Set
                Me.codMunSedeRegiaoField = value
                ' This literal must follow the property name. If codMunSedeRegiao is renamed
                ' without editing the string, listeners keep watching a name that no longer
                ' exists.
                Me.RaisePropertyChanged("codMunSedeRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunSedeRegiaoSpecified() As Boolean
            Get
                Return Me.codMunSedeRegiaoFieldSpecified
            End Get
            Set
                ' The pairing depends on naming alone. Renaming this property, or
                ' codMunSedeRegiao, without keeping the exact suffix Specified breaks the link,
                ' and the number is then always written.
                Me.codMunSedeRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codMunSedeRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
                Return Me.dadosSessaoField
            End Get
            Set
                ' Storing a different sessionED replaces the reference held by this instance only;
                ' the other objects that carry their own dadosSessao are not touched.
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
                Return Me.k32CepField
            End Get
            Set
                ' Setting k32Cep to 90000000 without setting k32CepSpecified to True leaves the
                ' element out of the output. Setting only the flag writes 0.
                Me.k32CepField = value
                Me.RaisePropertyChanged("k32Cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CepSpecified() As Boolean
            Get
                Return Me.k32CepFieldSpecified
            End Get
            Set
                ' Setting this to False after a read drops k32Cep from the next write, even though
                ' the stored number is kept.
                Me.k32CepFieldSpecified = value
                Me.RaisePropertyChanged("k32CepSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
                ' Assigning the initial value raises only k32CepInicial; a listener that compares
                ' it against k32CepFinal must watch both names.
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
                Return Me.k32CodClienteField
            End Get
            Set
                ' An empty string is written as an empty element, while Nothing removes the
                ' element; the two travel differently.
                Me.k32CodClienteField = value
                Me.RaisePropertyChanged("k32CodCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k32CodMunSede() As Integer
            Get
                Return Me.k32CodMunSedeField
            End Get
            Set
                ' Independent of codMunSedeRegiao and nomeMunicipioSede. No member keeps these
                ' related values in step.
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
                ' Raised after the store, so a handler that reads k32CodMunic sees the new value.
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
                ' Stored as a 32-bit signed Integer, so the largest value it can hold is
                ' 2147483647; with Option Strict Off a larger Long fails at run time on
                ' assignment.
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
                Return Me.k32InativoField
            End Get
            Set
                ' The SByte is written as a signed number. A value of -1 appears in the XML as -1,
                ' and no mapping to True or False happens here.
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
                ' Read-side example: XML holding k32Inativo with value 0 sets this flag to True
                ' and the value to 0, while XML without the element leaves both at their defaults.
                Me.k32InativoFieldSpecified = value
                Me.RaisePropertyChanged("k32InativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
                Return Me.k32NomeMunicField
            End Get
            Set
                ' No trimming or case change is applied to the name before storing it.
                Me.k32NomeMunicField = value
                Me.RaisePropertyChanged("k32NomeMunic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k32RegionalAdm() As Short
            Get
                Return Me.k32RegionalAdmField
            End Get
            Set
                ' Short is the narrowest width shared with k32MunicAfe; the values are not checked
                ' against each other.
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
                Return Me.k32UfField
            End Get
            Set
                ' Written as element 17 whatever its content, unless it is Nothing.
                Me.k32UfField = value
                Me.RaisePropertyChanged("k32Uf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicSedeECodRegiao() As String
            Get
                Return Me.nomeMunicSedeECodRegiaoField
            End Get
            Set
                ' Element 18 comes just before nomeMunicipioSede (19), so reordering these Order
                ' values changes the shape of the XML.
                Me.nomeMunicSedeECodRegiaoField = value
                Me.RaisePropertyChanged("nomeMunicSedeECodRegiao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                ' Last element, Order 20. Its flag decides whether the municipality record ends
                ' with this number or with nomeMunicipioSede.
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
                ' Only this flag, not the nroIntRegiao value, is consulted when deciding whether
                ' the element is written.
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same per-class event as in the other types; notifications from one municipioED do not
        ''' reach listeners of another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always Me, so a shared handler can tell which instance changed by the
            ' sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inspecao.example/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class motivoDevolExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A session reference, a free-text description and one optional number, with the session
        ''' written first, at Order 0.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Number and flag follow the same pairing as elsewhere: the number is written only while
        ''' nroIntMotDevolExpedienteSpecified is True.
        ''' </summary>
        Private nroIntMotDevolExpedienteField As Integer
        
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                ' Only the descricao notification is raised; the number and its flag are
                ' unaffected.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                ' A default of 0 is indistinguishable from an assigned 0 unless the flag is
                ' checked.
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set
                ' When reading, XmlSerializer sets this to True whenever the element is present,
                ' including when its value is 0.
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers are called in subscription order on the calling thread; nothing here
            ' marshals to another thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inspecao.example/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class encaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short-typed and written first (Order 0), ahead of dadosSessao, which is Order 1 in this
        ''' type.
        ''' </summary>
        Private codGddTipoEncaminhamentoField As Short
        
        Private codGddTipoEncaminhamentoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer identifiers, each with its own flag; any subset of them can be sent by setting
        ''' only the matching flags.
        ''' </summary>
        Private nroIntEncaminhamentoField As Integer
        
        Private nroIntEncaminhamentoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The number and the nested obsEncaminhamentoED below are separate members. Nothing keeps
        ''' them consistent, and both can be written at once.
        ''' </summary>
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a child element containing that type's own members; assigning Nothing removes
        ''' the whole child from the output.
        ''' </summary>
        Private obsEncaminhamentoEDField As obsEncaminhamentoED
        
        ''' <summary>
        ''' SByte again, so values outside -128 to 127 fail at run time when assigned through an
        ''' implicit narrowing.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoEncaminhamento() As Short
            Get
                Return Me.codGddTipoEncaminhamentoField
            End Get
            Set
                Me.codGddTipoEncaminhamentoField = value
                ' Because the setter always raises, assigning the same code twice still notifies
                ' listeners twice.
                Me.RaisePropertyChanged("codGddTipoEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoEncaminhamentoSpecified() As Boolean
            Get
                Return Me.codGddTipoEncaminhamentoFieldSpecified
            End Get
            Set
                Me.codGddTipoEncaminhamentoFieldSpecified = value
                ' False by default, so codGddTipoEncaminhamento is omitted until this is set, even
                ' if the number was assigned.
                Me.RaisePropertyChanged("codGddTipoEncaminhamentoSpecified")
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
        Public Property nroIntEncaminhamento() As Integer
            Get
                Return Me.nroIntEncaminhamentoField
            End Get
            Set
                Me.nroIntEncaminhamentoField = value
                ' Setting the number does not set nroIntEncaminhamentoSpecified; both are needed
                ' for the element to appear.
                Me.RaisePropertyChanged("nroIntEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                ' Written at Order 3, between the encaminhamento number and the observation
                ' number.
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                ' Clearing this flag drops only the number; obsEncaminhamentoED is still written
                ' if it is not Nothing.
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obsEncaminhamentoED() As obsEncaminhamentoED
            Get
                Return Me.obsEncaminhamentoEDField
            End Get
            Set
                ' The reference is stored as given. Later changes made through that reference
                ' raise the nested object's own PropertyChanged, not this one's.
                Me.obsEncaminhamentoEDField = value
                Me.RaisePropertyChanged("obsEncaminhamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                ' The last element (Order 6); it appears only while tpSituacaoSpecified is True.
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                ' After a read, True means the tpSituacao element was present in the XML.
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Constructs a new PropertyChangedEventArgs on every call, including when no handler
            ' is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
