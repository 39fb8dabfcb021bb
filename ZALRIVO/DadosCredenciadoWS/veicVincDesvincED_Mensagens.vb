' Defines data classes that XmlSerializer turns into XML elements in one fixed namespace, and
' reads back from them. They fall into three request wrappers (exclui, inclui, lista) with arg0 or
' arg1 members and two response wrappers (incluiResponse, consultaResponse) with a single return
' member. lista is the only wrapper with two arguments: a dadosCredenciadoED and a
' propriedadesLista, which in turn holds an array of ordem entries and two Integers. In every
' class, each property setter stores the value in its private backing field and then raises
' PropertyChanged with that property's own name. No class checks or transforms values, so any rule
' on content belongs to the code that fills and reads these objects.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' XmlType puts the type in the given namespace, while the Unqualified form on each member
    ''' writes its child elements without that namespace. DebuggerStepThrough makes the debugger
    ''' step over these accessors. DesignerCategory code keeps the class opening as code rather than
    ''' on a designer surface.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, and a Nothing value leaves the arg0 element out of the
        ''' written XML.
        ''' </summary>
        Private arg0Field As dadosCredenciadoED
        
        ''' <summary>
        ''' Order fixes this element's position in the output. Once any member uses Order,
        ''' XmlSerializer requires it on every serialized member, so a property added to any of
        ''' these classes needs an Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosCredenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the assignment, so a handler reading arg0 sees the new value. It
                ' also fires when the same value is assigned again, because nothing compares the
                ' old value with the new one.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive Me as sender and the property name as a string. When no handler is
        ''' attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this shared helper. The name passed must match the
        ''' property name exactly, because binding listeners compare the string. Protected scope
        ''' lets a derived class raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A response wrapper whose single member is written as an element named return. The brackets
    ''' around [return] only escape the Visual Basic keyword and do not change the element name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing means no return element is written. Reading a message without that element
        ''' leaves this field Nothing, so callers must test for Nothing before using the result.
        ''' </summary>
        Private returnField As dadosCredenciadoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As dadosCredenciadoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string is the property name without brackets, which is the form a listener
                ' receives.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as exclui: one dadosCredenciadoED under arg0 at Order 0. The type name is the
    ''' only difference, and it becomes the XML type name the serializer uses.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here omits arg0 from the XML, as in exclui.
        ''' </summary>
        Private arg0Field As dadosCredenciadoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosCredenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires on every assignment, including reassigning the same object.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single entry pairing a Boolean with a name string. crescente is written first at Order 0
    ''' and propriedade second at Order 1, and a reader expecting that sequence depends on it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always written, and False (the default)
        ''' appears in the XML rather than being omitted.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' When this is Nothing, no propriedade element is written, so an entry can carry only
        ''' crescente.
        ''' </summary>
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                ' Raised even when the same Boolean is set again.
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the ordem array followed by primeiro and quantidade. Among these classes it reaches
    ''' the XML only as lista.arg1.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The getter returns this same array, so writing into one of its slots changes the content
        ''' without raising PropertyChanged. To get the event, build a new array and assign it
        ''' through ordenacao.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' An Integer without a Specified flag, so 0 is always sent as an element. No range is
        ''' enforced here, and negative values are accepted as they are.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Like primeiro, this is written even when it is 0, and nothing checks that the value is
        ''' positive.
        ''' </summary>
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' The explicit name with no array wrapper attribute writes each array entry as its own
        ''' sibling ordenacao element. For example, two entries give two consecutive ordenacao
        ''' elements ahead of primeiro. IsNullable True lets a Nothing entry be written as an
        ''' element marked nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                ' Fires only when the whole array is replaced, not when its entries change.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                ' Raised after storing, so a handler sees the new value.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                ' No comparison with the previous value, so repeated assignments each raise the
                ' event.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A request wrapper with two arguments, arg0 at Order 0 and arg1 at Order 1, so arg0 is
    ''' written first when both are set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As dadosCredenciadoED
        
        ''' <summary>
        ''' Nothing leaves arg1 out entirely. Once arg1 is present, the Integer members inside it
        ''' are always written, even when they are 0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosCredenciadoED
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
                ' The name string must match the property name so that listeners can tell arg1
                ' changes from arg0 changes.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as incluiResponse: one dadosCredenciadoED under return, and only the type name
    ''' differs.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing means no return element, both when writing and after reading a message that
        ''' lacks one.
        ''' </summary>
        Private returnField As dadosCredenciadoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As dadosCredenciadoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries seven Integers, one sessionED and six strings in a fixed element sequence from Order
    ''' 0 to 13. Each Integer has a companion Specified flag, because an Integer cannot be Nothing
    ''' and a value of 0 alone could not show whether the element was present.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class veicVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0, which is indistinguishable from a real 0 without anoFieldSpecified.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes the ano element only while this flag is True. When reading a
        ''' message that contains ano, it sets the flag to True.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' sessionED is a reference type, so Nothing simply omits dadosSessao and no Specified flag
        ''' is needed.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A plain Integer with no conversion applied here. Its meaning is not interpreted by this
        ''' class.
        ''' </summary>
        Private dthDesvinculacaoField As Integer
        
        ''' <summary>
        ''' Output flag for dthDesvinculacao; it follows the same rule as anoFieldSpecified.
        ''' </summary>
        Private dthDesvinculacaoFieldSpecified As Boolean
        
        Private dthVenctoLicencField As Integer
        
        Private dthVenctoLicencFieldSpecified As Boolean
        
        Private dthVinculacaoField As Integer
        
        Private dthVinculacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Negative values pass through unchanged, because only kmAtualFieldSpecified affects the
        ''' output.
        ''' </summary>
        Private kmAtualField As Integer
        
        Private kmAtualFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntVeicVincDesvincField As Integer
        
        Private nroIntVeicVincDesvincFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string fields have no Specified flag: Nothing omits the element, while an empty
        ''' string still writes an empty element.
        ''' </summary>
        Private nroPlacaField As String
        
        Private txtCategoriaField As String
        
        Private txtEnsinaCnhField As String
        
        Private txtK230TpVeiculoField As String
        
        Private txtMarcaField As String
        
        Private txtVinculacaoField As String
        
        ''' <summary>
        ''' Setting ano does not change anoSpecified, so a caller must set both or the new value
        ''' stays out of the XML. For example, ano = 5 with anoSpecified False serializes with no
        ''' ano element at all.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the pattern
        ''' member name plus Specified, so renaming either property breaks the pairing.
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
        ''' Stored as received. Once dthDesvinculacaoSpecified is True, even 0 is written as an
        ''' element.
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
        ''' Must be set to True alongside dthDesvinculacao for that value to be sent.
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
        ''' Order 3 puts this element between dthDesvinculacao and dthVinculacao in the sequence.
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
        
        ''' <summary>
        ''' False by default, so a new object sends no dthVenctoLicenc element even after
        ''' dthVenctoLicenc is assigned, until this flag is set.
        ''' </summary>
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
        ''' Another Integer that is written only while its flag is True, at position 4.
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
        
        ''' <summary>
        ''' After deserializing, this flag rather than dthVinculacao shows whether the element
        ''' arrived.
        ''' </summary>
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
        ''' No range check: any Integer, including negatives, is stored and raises the event.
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
        ''' Controls whether kmAtual is written. It is separate from the value, so clearing it hides
        ''' kmAtual without resetting that value to 0.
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
        ''' If a message lacks this element, reading it leaves the value 0 and
        ''' nroIntDadosCredenciadoSpecified False. Test the flag, not the value, to know whether the
        ''' element arrived.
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
        
        ''' <summary>
        ''' Paired by name with nroIntDadosCredenciado, following the member plus Specified pattern.
        ''' </summary>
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
        ''' Same rule as nroIntDadosCredenciado: 0 with the flag False means absent, and 0 with the
        ''' flag True means an explicit 0.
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
        ''' Set this together with nroIntVeicVincDesvinc when building a message, or the element is
        ''' dropped.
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
        ''' Order 8 is the first of the six string elements, which follow all the Integer and
        ''' sessionED members.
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
        
        ''' <summary>
        ''' No length or format check is made before the value is stored.
        ''' </summary>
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
        ''' Written as plain text, and Nothing omits the element.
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
        
        ''' <summary>
        ''' The name is used as written in the element name, so renaming this property changes the
        ''' XML.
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
        
        ''' <summary>
        ''' Order 12, just before txtVinculacao.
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
        ''' The last element, at Order 13. A member added after it takes Order 14 to keep the
        ''' sequence intact.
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
        ''' Raised for the value properties and for the Specified flags alike, so a listener sees
        ''' separate notifications when both are set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The shared helper for this class's setters. It passes Me as the sender and builds new
        ''' event arguments on each call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
