' Defines two data classes that carry one professional link or unlink record and one vehicle link
' or unlink record between this program and a SOAP-style XML service, using XmlSerializer
' attributes to fix element order and namespace. Each property setter stores the value and then
' raises PropertyChanged, so a bound view or other listener sees every assignment. Numeric and
' date members come in pairs with a Boolean Specified flag that decides whether the element
' appears in the XML. Both classes hold a sessionED in dadosSessao, but they put it at different
' element positions.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' These attributes fix the XML type namespace that XmlSerializer writes and expects, mark the
    ''' class for runtime serialization, and make the debugger step over its members. Changing the
    ''' Namespace string would make serialized elements stop matching what the service reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/")>  _
    Public Class profisVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to a sessionED object that is owned by the caller; the setter keeps
        ''' the reference it is given rather than a copy. When it is Nothing, XmlSerializer leaves
        ''' the dadosSessao element out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private docIdentProfisField As String
        
        ''' <summary>
        ''' The date-like fields are plain Integer values, and each has a Specified partner. A fresh
        ''' instance therefore has the value 0 and the flag False, so none of these elements are
        ''' written until the flag is set.
        ''' </summary>
        Private dthContratField As Integer
        
        Private dthContratFieldSpecified As Boolean
        
        Private dthEncerramField As Integer
        
        Private dthEncerramFieldSpecified As Boolean
        
        Private dthValidadeCnhField As Integer
        
        Private dthValidadeCnhFieldSpecified As Boolean
        
        Private dthVenctoGadField As Integer
        
        Private dthVenctoGadFieldSpecified As Boolean
        
        Private indResponsavelField As String
        
        Private nomeProfisField As String
        
        ''' <summary>
        ''' Long is the only 64-bit member in this class. XmlSerializer maps it to xs:long, so the
        ''' service side must accept values beyond the Integer range.
        ''' </summary>
        Private nroCnhField As Long
        
        Private nroCnhFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntProfisVincDesvincField As Integer
        
        Private nroIntProfisVincDesvincFieldSpecified As Boolean
        
        Private tpCateg2rField As String
        
        Private tpCateg4rField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, which limits the value to -128 through 127. Reading an element
        ''' outside that range makes deserialization fail rather than wrap the value.
        ''' </summary>
        Private tpProfisKgid206Field As SByte
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private txtFuncaoField As String
        
        Private ufDocIdentProfisField As String
        
        ''' <summary>
        ''' Order values run from 0 to 15 with no gaps. Once any member uses Order, XmlSerializer
        ''' requires every serialized member to have one. Unqualified means child elements are
        ''' written without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event fires after the field is updated, so handlers that read the property
                ' get the new value. It also fires when the same value is assigned again, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property docIdentProfis() As String
            Get
                Return Me.docIdentProfisField
            End Get
            Set
                Me.docIdentProfisField = value
                Me.RaisePropertyChanged("docIdentProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning dthContrat does not set dthContratSpecified. For example, setting dthContrat =
        ''' 5 with the flag still False means no dthContrat element is written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthContrat() As Integer
            Get
                Return Me.dthContratField
            End Get
            Set
                Me.dthContratField = value
                Me.RaisePropertyChanged("dthContrat")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it by name, as property
        ''' name plus Specified, to decide whether dthContrat is emitted, and it sets it to True
        ''' when the element is present on input. Renaming either property breaks that link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContratSpecified() As Boolean
            Get
                Return Me.dthContratFieldSpecified
            End Get
            Set
                Me.dthContratFieldSpecified = value
                ' The flag raises its own change event, separate from the value's event. A caller
                ' that sets both the value and the flag therefore triggers two notifications.
                Me.RaisePropertyChanged("dthContratSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthEncerram() As Integer
            Get
                Return Me.dthEncerramField
            End Get
            Set
                Me.dthEncerramField = value
                Me.RaisePropertyChanged("dthEncerram")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramSpecified() As Boolean
            Get
                Return Me.dthEncerramFieldSpecified
            End Get
            Set
                Me.dthEncerramFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthValidadeCnh() As Integer
            Get
                Return Me.dthValidadeCnhField
            End Get
            Set
                Me.dthValidadeCnhField = value
                Me.RaisePropertyChanged("dthValidadeCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCnhSpecified() As Boolean
            Get
                Return Me.dthValidadeCnhFieldSpecified
            End Get
            Set
                Me.dthValidadeCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthVenctoGad() As Integer
            Get
                Return Me.dthVenctoGadField
            End Get
            Set
                Me.dthVenctoGadField = value
                Me.RaisePropertyChanged("dthVenctoGad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVenctoGadSpecified() As Boolean
            Get
                Return Me.dthVenctoGadFieldSpecified
            End Get
            Set
                Me.dthVenctoGadFieldSpecified = value
                Me.RaisePropertyChanged("dthVenctoGadSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indResponsavel() As String
            Get
                Return Me.indResponsavelField
            End Get
            Set
                Me.indResponsavelField = value
                Me.RaisePropertyChanged("indResponsavel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeProfis() As String
            Get
                Return Me.nomeProfisField
            End Get
            Set
                Me.nomeProfisField = value
                Me.RaisePropertyChanged("nomeProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' If nroCnhSpecified is True while nroCnh is still 0, the element is written as 0 rather
        ''' than left out. The flag, not the value, controls presence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroCnh() As Long
            Get
                Return Me.nroCnhField
            End Get
            Set
                Me.nroCnhField = value
                Me.RaisePropertyChanged("nroCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag pattern is the same as for the dates. Deserializing input that lacks nroCnh
        ''' leaves this False and nroCnh at 0, which lets a caller tell a missing value from a real
        ''' zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCnhSpecified() As Boolean
            Get
                Return Me.nroCnhFieldSpecified
            End Get
            Set
                Me.nroCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntProfisVincDesvinc() As Integer
            Get
                Return Me.nroIntProfisVincDesvincField
            End Get
            Set
                Me.nroIntProfisVincDesvincField = value
                Me.RaisePropertyChanged("nroIntProfisVincDesvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProfisVincDesvincSpecified() As Boolean
            Get
                Return Me.nroIntProfisVincDesvincFieldSpecified
            End Get
            Set
                Me.nroIntProfisVincDesvincFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProfisVincDesvincSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpCateg2r() As String
            Get
                Return Me.tpCateg2rField
            End Get
            Set
                Me.tpCateg2rField = value
                Me.RaisePropertyChanged("tpCateg2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpCateg4r() As String
            Get
                Return Me.tpCateg4rField
            End Get
            Set
                Me.tpCateg4rField = value
                Me.RaisePropertyChanged("tpCateg4r")
            End Set
        End Property
        
        ''' <summary>
        ''' The tpProfisKgid206 name is used as it stands, so the XML element carries exactly this
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpProfisKgid206() As SByte
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, tpProfisKgid206 is never serialized, even when its value
        ''' is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no Specified partner. XmlSerializer omits a string element whose
        ''' value is Nothing, and writes an empty element for an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtFuncao() As String
            Get
                Return Me.txtFuncaoField
            End Get
            Set
                Me.txtFuncaoField = value
                Me.RaisePropertyChanged("txtFuncao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 is the last element. Any new member must take a distinct Order value, and its
        ''' position in the sequence changes where the element appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ufDocIdentProfis() As String
            Get
                Return Me.ufDocIdentProfisField
            End Get
            Set
                Me.ufDocIdentProfisField = value
                Me.RaisePropertyChanged("ufDocIdentProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' Only one event serves all properties. Listeners use PropertyName to tell which member
        ''' changed, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter routes through this method with a literal property name. That string must
        ''' match the property exactly, or listeners bound by name will miss the change. It is
        ''' Protected, so a derived class can raise notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters
            ' work on objects that nobody listens to. Handlers run synchronously on the thread
            ' that assigned the property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The vehicle class uses the same namespace, serialization attributes and notification scheme
    ''' as the professional class, listed in a different order. The attribute order has no effect.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")>  _
    Public Class veicVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ano is numeric and paired with anoSpecified, so a year of 0 and an absent year both
        ''' start out unwritten. Only setting the flag puts the element into the XML.
        ''' </summary>
        Private anoField As Integer
        
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Here dadosSessao takes element position 1, after ano, while in the professional class it
        ''' is first. The two types cannot share one element layout.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dthDesvinculacaoField As Integer
        
        Private dthDesvinculacaoFieldSpecified As Boolean
        
        Private dthVenctoLicencField As Integer
        
        Private dthVenctoLicencFieldSpecified As Boolean
        
        Private dthVinculacaoField As Integer
        
        Private dthVinculacaoFieldSpecified As Boolean
        
        Private kmAtualField As Integer
        
        Private kmAtualFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntVeicVincDesvincField As Integer
        
        Private nroIntVeicVincDesvincFieldSpecified As Boolean
        
        Private nroPlacaField As String
        
        Private txtCategoriaField As String
        
        Private txtEnsinaCnhField As String
        
        Private txtK230TpVeiculoField As String
        
        Private txtMarcaField As String
        
        Private txtVinculacaoField As String
        
        ''' <summary>
        ''' Order numbering starts at 0 with ano and runs through 13 for txtVinculacao.
        ''' XmlSerializer writes and expects elements in exactly this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag follows the name-plus-Specified pattern that XmlSerializer looks for, and
        ''' XmlIgnore keeps it out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing here both clears the session reference and raises a change event. The
        ''' element is then omitted on the next serialization.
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
        ''' The three date-like members in this class are Integer values with Specified partners, so
        ''' their presence in the XML is controlled only by the flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthDesvinculacao() As Integer
            Get
                Return Me.dthDesvinculacaoField
            End Get
            Set
                Me.dthDesvinculacaoField = value
                Me.RaisePropertyChanged("dthDesvinculacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDesvinculacaoSpecified() As Boolean
            Get
                Return Me.dthDesvinculacaoFieldSpecified
            End Get
            Set
                Me.dthDesvinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDesvinculacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthVenctoLicenc() As Integer
            Get
                Return Me.dthVenctoLicencField
            End Get
            Set
                Me.dthVenctoLicencField = value
                Me.RaisePropertyChanged("dthVenctoLicenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVenctoLicencSpecified() As Boolean
            Get
                Return Me.dthVenctoLicencFieldSpecified
            End Get
            Set
                Me.dthVenctoLicencFieldSpecified = value
                Me.RaisePropertyChanged("dthVenctoLicencSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthVinculacao() As Integer
            Get
                Return Me.dthVinculacaoField
            End Get
            Set
                Me.dthVinculacaoField = value
                Me.RaisePropertyChanged("dthVinculacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVinculacaoSpecified() As Boolean
            Get
                Return Me.dthVinculacaoFieldSpecified
            End Get
            Set
                Me.dthVinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthVinculacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' kmAtual is an Integer, so the largest value it can carry is 2147483647. An input element
        ''' beyond that makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property kmAtual() As Integer
            Get
                Return Me.kmAtualField
            End Get
            Set
                Me.kmAtualField = value
                Me.RaisePropertyChanged("kmAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that sends kmAtual must set this flag to True. Otherwise the element is dropped
        ''' silently, whatever kmAtual holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kmAtualSpecified() As Boolean
            Get
                Return Me.kmAtualFieldSpecified
            End Get
            Set
                Me.kmAtualFieldSpecified = value
                Me.RaisePropertyChanged("kmAtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntDadosCredenciado appears in both classes with the same type and flag pattern, but
        ''' at different Order positions: 9 in the professional class and 6 here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other numeric members, this value is written only when
        ''' nroIntVeicVincDesvincSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntVeicVincDesvinc() As Integer
            Get
                Return Me.nroIntVeicVincDesvincField
            End Get
            Set
                Me.nroIntVeicVincDesvincField = value
                Me.RaisePropertyChanged("nroIntVeicVincDesvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeicVincDesvincSpecified() As Boolean
            Get
                Return Me.nroIntVeicVincDesvincFieldSpecified
            End Get
            Set
                Me.nroIntVeicVincDesvincFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeicVincDesvincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroPlaca is a string, so it has no Specified flag. Its presence depends on whether the
        ''' value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroPlaca() As String
            Get
                Return Me.nroPlacaField
            End Get
            Set
                Me.nroPlacaField = value
                Me.RaisePropertyChanged("nroPlaca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtEnsinaCnh() As String
            Get
                Return Me.txtEnsinaCnhField
            End Get
            Set
                Me.txtEnsinaCnhField = value
                Me.RaisePropertyChanged("txtEnsinaCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' The txtK230TpVeiculo name is used as it stands and becomes the XML element name
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtK230TpVeiculo() As String
            Get
                Return Me.txtK230TpVeiculoField
            End Get
            Set
                Me.txtK230TpVeiculoField = value
                Me.RaisePropertyChanged("txtK230TpVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtMarca() As String
            Get
                Return Me.txtMarcaField
            End Get
            Set
                Me.txtMarcaField = value
                Me.RaisePropertyChanged("txtMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' txtVinculacao is the last element at Order 13. A member added after it needs Order 14 or
        ''' must renumber the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtVinculacao() As String
            Get
                Return Me.txtVinculacaoField
            End Get
            Set
                Me.txtVinculacaoField = value
                Me.RaisePropertyChanged("txtVinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same single event as in the professional class. Handlers receive the sender and the
        ''' changed property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in the other class: the name passed in must equal the property name,
        ''' since nothing checks it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on each call, including calls for
            ' unchanged values.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
