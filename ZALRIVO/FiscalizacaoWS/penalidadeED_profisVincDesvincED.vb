' Holds three record classes that travel to and from a web service as XML, each carrying a
' sessionED object under dadosSessao plus its own integer, long, short, signed-byte and string
' values. Every setter stores into a private backing field and then raises PropertyChanged with
' the property's name, so any bound listener sees each write. XmlSerializer reads and writes the
' public properties in their Order values and skips the XmlIgnore flags. For each value-type
' element it checks the matching Specified flag to decide whether the element is written, and sets
' that flag when it reads the element. The three classes share no state and never reference one
' another.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' XmlType places this type in the service's XML namespace, while every element below uses
    ''' Unqualified form, so child elements are written without that namespace. Changing either side
    ''' stops the XML from matching what the service expects. Serializable allows formatter-based
    ''' serialization of the private fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") opens the class in the code view rather than a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class veicVincDesvincED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for ano. As a value type it starts at 0, and that cannot be told apart
        ''' from a real zero unless anoFieldSpecified is also checked.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' Presence flag for ano. It is False on a new instance, so no ano element is written until
        ''' a caller sets anoSpecified to True. The deserializer sets it to True when the element is
        ''' present in incoming XML.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified companion. Nothing means the dadosSessao element
        ''' is left out on write, and the field stays Nothing when the element is absent on read.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This Integer and the other dth Integer fields get no range or format check in this
        ''' class; whatever number is assigned is written out unchanged.
        ''' </summary>
        Private dthDesvinculacaoField As Integer
        
        Private dthDesvinculacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like every value-type field here, it is paired with a Boolean flag in the next field,
        ''' and the two must be kept in step by the caller.
        ''' </summary>
        Private dthVenctoLicencField As Integer
        
        Private dthVenctoLicencFieldSpecified As Boolean
        
        Private dthVinculacaoField As Integer
        
        Private dthVinculacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The kilometre value is a signed Integer, so negative numbers are accepted here and
        ''' written as they are.
        ''' </summary>
        Private kmAtualField As Integer
        
        Private kmAtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same element name and Integer type appear in profisVincDesvincED and penalidadeED.
        ''' Each class keeps its own copy, so setting it on one instance never updates another.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntVeicVincDesvincField As Integer
        
        Private nroIntVeicVincDesvincFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified flag. Nothing leaves the element out, and any assigned
        ''' string, however short, is written as an element.
        ''' </summary>
        Private nroPlacaField As String
        
        Private txtCategoriaField As String
        
        Private txtEnsinaCnhField As String
        
        Private txtK230TpVeiculoField As String
        
        Private txtMarcaField As String
        
        Private txtVinculacaoField As String
        
        ''' <summary>
        ''' Order:=0 fixes ano as the first child element. Once any member carries an Order,
        ''' XmlSerializer requires one on every serialized member, so a new property added without
        ''' Order makes serializer construction throw for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                Return Me.anoField
            End Get
            Set
                ' Assigning ano never touches anoSpecified. To send 2010, set ano = 2010 and also
                ' anoSpecified = True; otherwise 2010 stays in memory and no ano element appears
                ' in the XML.
                Me.anoField = value
                ' Raised on every assignment with no equality check, so writing 2010 twice
                ' notifies listeners twice. RaiseEvent does nothing when no handler is attached.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer links it to ano only by
        ''' the name pattern of the member name followed by Specified, so renaming just one of the
        ''' pair silently breaks the link and ano is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                Me.anoFieldSpecified = value
                ' Changing presence is announced separately from changing the value. Setting both
                ' the value and the flag therefore yields two PropertyChanged notifications, in
                ' the order the caller writes them.
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao is the second element in this class (Order 1), while the other two classes
        ''' put it first. Element order must follow the service's expected sequence, not the other
        ''' classes.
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
        ''' Order 2. Deserialization expects the elements in the Order sequence, so reordering these
        ''' attributes changes the XML shape the service receives.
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
        
        ''' <summary>
        ''' Without this flag set to True, dthDesvinculacao is never sent, even when it holds a
        ''' non-zero value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Trace: dthVenctoLicenc = 5 with dthVenctoLicencSpecified left False produces XML with no
        ''' dthVenctoLicenc element. Reading that XML back gives 0 and False, so the 5 is lost in
        ''' the round trip.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 4. This one follows the same value-and-flag pairing as the other date Integers,
        ''' with its own independent flag.
        ''' </summary>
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
        ''' Order 5. Because the element is an Integer, an incoming value above 2,147,483,647 makes
        ''' deserialization of the whole object fail rather than being clamped.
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
        ''' Order 6 here, whereas the same element sits at Order 9 in profisVincDesvincED and Order
        ''' 3 in penalidadeED.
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
        ''' Order 7. This is the last value-type element in this class; every later one is a String.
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
        
        ''' <summary>
        ''' As with the other flags, the deserializer sets it to True only when the element appears
        ''' in the XML, so a missing element leaves both the value and this flag at their defaults.
        ''' </summary>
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
        ''' Order 8 starts the string elements. From here to the end of the class no Specified
        ''' companion exists, so presence depends only on whether the value is Nothing.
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
        
        ''' <summary>
        ''' Order 10. The text is passed through as it is, with no length or content check in this
        ''' class.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 12. Like the other strings, assigning Nothing removes the element from the next
        ''' serialization.
        ''' </summary>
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
        ''' Order 13 makes this the last child element. A new member added after it needs Order 14
        ''' or higher to keep the sequence valid.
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
        ''' Declared as the INotifyPropertyChanged event so binding code can find it through the
        ''' interface. Handlers run synchronously on the thread doing the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can notify for its own members. The name string is passed
        ''' through unchanged, so each setter's literal must equal its property name for bound
        ''' listeners to match it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When XmlSerializer builds a fresh instance it calls these setters too, but no
            ' handler is attached yet, so those raises have no effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same attributes and XML namespace as veicVincDesvincED. This record serializes
    ''' sixteen elements, Order 0 through 15, with dadosSessao first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class profisVincDesvincED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String, so it has no presence flag; Nothing leaves the docIdentProfis element out.
        ''' </summary>
        Private docIdentProfisField As String
        
        ''' <summary>
        ''' This Integer and the following dth Integers are stored and written as given, with no
        ''' date validation in this class.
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
        ''' Long, so values up to 9,223,372,036,854,775,807 round-trip. Its flag,
        ''' nroCnhFieldSpecified, controls whether it is written in the same way as the Integer
        ''' members.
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
        ''' SByte holds only -128 to 127. Because Option Strict is Off, assigning an Integer such as
        ''' 200 compiles but throws OverflowException at run time.
        ''' </summary>
        Private tpProfisKgid206Field As SByte
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private txtFuncaoField As String
        
        ''' <summary>
        ''' Last field in declaration order, and it matches the last element, Order 15.
        ''' </summary>
        Private ufDocIdentProfisField As String
        
        ''' <summary>
        ''' Order 0. Here dadosSessao leads the element sequence, unlike veicVincDesvincED.
        ''' </summary>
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
        ''' Writing dthContrat alone does not make it appear in the XML; dthContratSpecified must
        ''' also be True.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContratSpecified() As Boolean
            Get
                Return Me.dthContratFieldSpecified
            End Get
            Set
                Me.dthContratFieldSpecified = value
                Me.RaisePropertyChanged("dthContratSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. It follows the same value-and-flag rule, independent of dthContrat, so either
        ''' date can be sent without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 6. This string takes any text; this class applies no check on its length or
        ''' allowed values.
        ''' </summary>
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
        ''' Order 8. The element is read as a 64-bit integer, so text outside the Long range in
        ''' incoming XML makes deserialization fail.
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
        ''' Flag for nroCnh. A CNH number of 0 with this flag True is sent as 0, while with it False
        ''' nothing is sent.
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
        
        ''' <summary>
        ''' Order 9 in this class; see the same-named member in the other two classes for their
        ''' positions.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 10. Its flag, declared next, decides whether it is sent.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 11 and, next, Order 12 are consecutive string elements without flags, each left
        ''' out only when Nothing.
        ''' </summary>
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
        ''' Order 13. Incoming XML with a value such as 200 for this element cannot fit an SByte, so
        ''' reading the whole record fails.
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
        ''' When False, tpProfisKgid206 is omitted regardless of its value, including the default 0.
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
        ''' Order 14. The remaining two elements are strings, so neither has a Specified companion.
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
        ''' Same event pattern as veicVincDesvincED. Handlers attached to one instance never hear
        ''' changes made to another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here, so a change made here affects all
        ''' sixteen properties and their flags.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same attribute set and XML namespace as the other two classes. This record serializes
    ''' fourteen elements, Order 0 through 13, with dadosSessao first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class penalidadeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Integer stored exactly as assigned, paired with the flag declared on the next field.
        ''' </summary>
        Private hmsTransKgid228Field As Integer
        
        Private hmsTransKgid228FieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntPenalidadeField As Integer
        
        Private nroIntPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Integer and the three samd Integers declared after it each have their own presence
        ''' flag, so any subset of them can be sent.
        ''' </summary>
        Private samdEncvincKgid228Field As Integer
        
        Private samdEncvincKgid228FieldSpecified As Boolean
        
        Private samdImposicKgid228Field As Integer
        
        Private samdImposicKgid228FieldSpecified As Boolean
        
        Private samdTransKgid228Field As Integer
        
        Private samdTransKgid228FieldSpecified As Boolean
        
        Private samdValidKgid228dField As Integer
        
        Private samdValidKgid228dFieldSpecified As Boolean
        
        Private seqTextoKgid228Field As Integer
        
        Private seqTextoKgid228FieldSpecified As Boolean
        
        Private seqTextoKgid260Field As Integer
        
        Private seqTextoKgid260FieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag, while its sequence partner seqTextoKgid260 has one. The two are
        ''' therefore sent or left out independently.
        ''' </summary>
        Private textoKgid260Field As String
        
        ''' <summary>
        ''' Short holds -32,768 to 32,767, so incoming XML outside that range fails deserialization.
        ''' </summary>
        Private tpHistK528Field As Short
        
        Private tpHistK528FieldSpecified As Boolean
        
        ''' <summary>
        ''' Long with no scaling applied in this class: the number is stored and written exactly as
        ''' assigned.
        ''' </summary>
        Private valorMultaKgid228dField As Long
        
        Private valorMultaKgid228dFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0, followed by descricao at Order 1 as the only other string before the Integer
        ''' block.
        ''' </summary>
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
        ''' Nothing leaves the descricao element out, while any assigned string is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Order 2. Like the other value-type members, it is written only when
        ''' hmsTransKgid228Specified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hmsTransKgid228() As Integer
            Get
                Return Me.hmsTransKgid228Field
            End Get
            Set
                Me.hmsTransKgid228Field = value
                Me.RaisePropertyChanged("hmsTransKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransKgid228Specified() As Boolean
            Get
                Return Me.hmsTransKgid228FieldSpecified
            End Get
            Set
                Me.hmsTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("hmsTransKgid228Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Order 4. Its flag must be set for the value to reach the service, even when the caller
        ''' has assigned a non-zero number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntPenalidade() As Integer
            Get
                Return Me.nroIntPenalidadeField
            End Get
            Set
                Me.nroIntPenalidadeField = value
                Me.RaisePropertyChanged("nroIntPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 5 through 8 are four Integer elements in a fixed sequence. Swapping their Order
        ''' values changes the XML even when the property values stay the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdEncvincKgid228() As Integer
            Get
                Return Me.samdEncvincKgid228Field
            End Get
            Set
                Me.samdEncvincKgid228Field = value
                Me.RaisePropertyChanged("samdEncvincKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEncvincKgid228Specified() As Boolean
            Get
                Return Me.samdEncvincKgid228FieldSpecified
            End Get
            Set
                Me.samdEncvincKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdEncvincKgid228Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdImposicKgid228() As Integer
            Get
                Return Me.samdImposicKgid228Field
            End Get
            Set
                Me.samdImposicKgid228Field = value
                Me.RaisePropertyChanged("samdImposicKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdImposicKgid228Specified() As Boolean
            Get
                Return Me.samdImposicKgid228FieldSpecified
            End Get
            Set
                Me.samdImposicKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdImposicKgid228Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property samdTransKgid228() As Integer
            Get
                Return Me.samdTransKgid228Field
            End Get
            Set
                Me.samdTransKgid228Field = value
                Me.RaisePropertyChanged("samdTransKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransKgid228Specified() As Boolean
            Get
                Return Me.samdTransKgid228FieldSpecified
            End Get
            Set
                Me.samdTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdTransKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 ends the samd group; the two seqTexto Integers follow at Orders 9 and 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdValidKgid228d() As Integer
            Get
                Return Me.samdValidKgid228dField
            End Get
            Set
                Me.samdValidKgid228dField = value
                Me.RaisePropertyChanged("samdValidKgid228d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidKgid228dSpecified() As Boolean
            Get
                Return Me.samdValidKgid228dFieldSpecified
            End Get
            Set
                Me.samdValidKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("samdValidKgid228dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Its flag is separate from seqTextoKgid260's, so setting one pair never affects
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqTextoKgid228() As Integer
            Get
                Return Me.seqTextoKgid228Field
            End Get
            Set
                Me.seqTextoKgid228Field = value
                Me.RaisePropertyChanged("seqTextoKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid228Specified() As Boolean
            Get
                Return Me.seqTextoKgid228FieldSpecified
            End Get
            Set
                Me.seqTextoKgid228FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. It is sent only with seqTextoKgid260Specified set to True, whatever
        ''' textoKgid260 holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property seqTextoKgid260() As Integer
            Get
                Return Me.seqTextoKgid260Field
            End Get
            Set
                Me.seqTextoKgid260Field = value
                Me.RaisePropertyChanged("seqTextoKgid260")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid260Specified() As Boolean
            Get
                Return Me.seqTextoKgid260FieldSpecified
            End Get
            Set
                Me.seqTextoKgid260FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid260Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11, the only string element after descricao; Nothing removes it from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property textoKgid260() As String
            Get
                Return Me.textoKgid260Field
            End Get
            Set
                Me.textoKgid260Field = value
                Me.RaisePropertyChanged("textoKgid260")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. An assigned value is sent only when tpHistK528Specified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpHistK528() As Short
            Get
                Return Me.tpHistK528Field
            End Get
            Set
                Me.tpHistK528Field = value
                Me.RaisePropertyChanged("tpHistK528")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpHistK528Specified() As Boolean
            Get
                Return Me.tpHistK528FieldSpecified
            End Get
            Set
                Me.tpHistK528FieldSpecified = value
                Me.RaisePropertyChanged("tpHistK528Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 is the final element. Trace: valorMultaKgid228d = 1500 with its flag True
        ''' writes 1500, and with the flag False writes no element, so reading the XML back yields
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property valorMultaKgid228d() As Long
            Get
                Return Me.valorMultaKgid228dField
            End Get
            Set
                Me.valorMultaKgid228dField = value
                Me.RaisePropertyChanged("valorMultaKgid228d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorMultaKgid228dSpecified() As Boolean
            Get
                Return Me.valorMultaKgid228dFieldSpecified
            End Get
            Set
                Me.valorMultaKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("valorMultaKgid228dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other two classes. Notifications fire for both value and flag
        ''' properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all fourteen value properties and their flags in this class. The name passed
        ''' in is the only thing that tells a listener which member changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
