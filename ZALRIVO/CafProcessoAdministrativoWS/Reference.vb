Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' The attribute marks this file as tool-generated, so hand edits are overwritten when the web
    ''' reference is updated. DebuggerStepThrough makes the debugger step over these accessors,
    ''' though breakpoints set inside them still hit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the reply payload. It stays Nothing when the incoming XML has no
        ''' return element, because the serializer only calls the setter for elements it finds, so
        ''' callers should test for Nothing before use.
        ''' </summary>
        Private returnField As processoAdministrativoED
        
        ''' <summary>
        ''' Form Unqualified writes child elements with no namespace. Only the type itself lives in
        ''' the service namespace, and a qualified child would not match the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As processoAdministrativoED
            Get
                ' The getter has no side effects and raises no event, so reading it inside a
                ' PropertyChanged handler cannot trigger another notification.
                Return Me.returnField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.returnField = value
                ' This fires on every assignment, including the same value or Nothing, because
                ' there is no equality check.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the event is declared with Implements, code holding the object only as
        ''' INotifyPropertyChanged can subscribe. The class attaches no handler of its own, so
        ''' nothing listens until outside code does.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
        ''' name passed must match the property name exactly, or bound controls will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so one handler shared by several instances can tell which object
            ' changed by comparing the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' consulta wraps a single processoAdministrativoED under the element arg0. consultaResponse
    ''' carries the same type under return, so the same object shape appears on both sides of the
    ''' exchange. Like every class in this namespace, it has its own property-change plumbing rather
    ''' than a shared base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left as Nothing, arg0 is omitted from the XML, and the wrapper element is then written
        ''' with no children.
        ''' </summary>
        Private arg0Field As processoAdministrativoED
        
        ''' <summary>
        ''' No element name is passed to the attribute, so the XML element takes the property name,
        ''' arg0. Renaming the property renames the element on the wire unless a name is added to
        ''' the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The literal must be kept in step with the property name by hand. If a rename
                ' misses it, listeners filtering on "arg0" stop seeing changes.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected lets a subclass raise notifications for properties it adds, and they go
        ''' through the same event as the ones declared here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' pesquisaProcessoAdministrativo carries two elements, arg0 then arg1, fixed by their Order
    ''' values. lista has the same two member types, but each class gets its own XML type name from
    ''' its class name, so the two are not interchangeable on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class pesquisaProcessoAdministrativo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here omits arg0 while arg1 can still be sent, so the service may receive only
        ''' the list properties.
        ''' </summary>
        Private arg0Field As processoAdministrativoED
        
        ''' <summary>
        ''' Holds the list settings. When it is Nothing, no arg1 element is written, and therefore
        ''' no ordenacao, primeiro or quantidade is sent either.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 puts arg0 before arg1 in the XML whatever order the properties are declared in,
        ''' so moving code inside the class does not change the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order values fix the element sequence on the wire. Once one element of a type has an
        ''' Order, XmlSerializer requires all of them to have one, so a new element needs the next
        ''' number, here 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Replacing arg1 raises this event, but changes made later inside the
                ' propriedadesLista it points to raise events only on that object, not here.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' propriedadesLista is the shared arg1 type of pesquisaProcessoAdministrativo, lista and
    ''' listaAbertosPorCredenciado. On the wire its elements come out as zero or more ordenacao
    ''' entries, then primeiro, then quantidade. A change to this class therefore affects all three
    ''' wrappers at once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays are reference types, so the setter keeps the caller's array itself. Writing into
        ''' its slots later changes what gets serialized without raising PropertyChanged.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Defaults to 0 and has no Specified pair, so an untouched instance still sends primeiro
        ''' as 0.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' With XmlElement on an array there is no wrapper element. Each ordem becomes its own
        ''' sibling "ordenacao" element, in array order. A Nothing array emits none, and a Nothing
        ''' entry inside the array is written as an element with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                ' The event fires only when the whole array is replaced; assigning a new array,
                ' even one with the same contents, is the way to notify listeners.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' primeiro and quantidade have no Specified flag, so they are always written. A fresh
        ''' instance sends 0 for both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                ' Worked example: with two ordem entries, primeiro = 20 and quantidade = 10, the
                ' XML holds two ordenacao elements, then primeiro with 20, then quantidade with
                ' 10, following Order 0, 1 and 2.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 is the highest in this type, so any new element added here would take 3.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ordem is one entry of propriedadesLista.ordenacao. It pairs the Boolean crescente with the
    ''' string propriedade, always in that element order. An array of these keeps its sequence in
    ''' the XML, so entries are sent in the order they appear in the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Nothing by default, so a fresh ordem serializes with a crescente element only.
        ''' </summary>
        Private propriedadeField As String
        
        ''' <summary>
        ''' crescente is a plain Boolean with no Specified flag, so it is always sent, as False when
        ''' never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                ' XmlSerializer writes Boolean values as the lowercase text "true" or "false".
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing propriedade omits the element, so the entry goes out with crescente only.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' lista has the same member types, names and Order values as pesquisaProcessoAdministrativo.
    ''' Only the class name, and so the XML type name, differs. A change to one class's members does
    ''' not carry over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoAdministrativoED
        
        ''' <summary>
        ''' The same propriedadesLista type as in the other wrappers, so one settings object can be
        ''' assigned to more than one wrapper. Its later changes then show up in each of them.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 and 1 here mirror pesquisaProcessoAdministrativo, so the two messages differ
        ''' only in their wrapper type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoAdministrativoED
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' listaAbertosPorCredenciado differs from lista only in arg0, which is a credenciadoCafED
    ''' rather than a processoAdministrativoED. arg1 is the same shared propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class listaAbertosPorCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing omits arg0, leaving only arg1 in the message if that is set.
        ''' </summary>
        Private arg0Field As credenciadoCafED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoCafED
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' cancelamentoProcAdmED serializes six elements in Order 0 to 5. The two object members and
    ''' descricao are dropped when Nothing. The three Integer members are dropped unless their
    ''' matching Specified flag is True. It embeds controlePropriedadesOrg, which uses the same flag
    ''' pattern for its dates and Long values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class cancelamentoProcAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing controlePropriedades or dadosSessao is left out of the message entirely.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Typed as sessionED; like controlePropriedades it is written as a nested element under
        ''' dadosSessao when set.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nothing omits descricao, while an empty string sends an empty descricao element, so the
        ''' two reach the service differently.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' 0 is a real value distinct from absent. nroIntCancProcAdm = 0 with its flag True sends
        ''' the element with 0, while the flag False sends nothing.
        ''' </summary>
        Private nroIntCancProcAdmField As Integer
        
        ''' <summary>
        ''' False on a new instance, so none of the three Integer elements is sent until its flag is
        ''' set.
        ''' </summary>
        Private nroIntCancProcAdmFieldSpecified As Boolean
        
        Private nroIntMotCancProcAdmField As Integer
        
        Private nroIntMotCancProcAdmFieldSpecified As Boolean
        
        Private nroIntProcessoAdmField As Integer
        
        Private nroIntProcessoAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes controlePropriedades the first child element, ahead of dadosSessao and
        ''' descricao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCancProcAdm() As Integer
            Get
                Return Me.nroIntCancProcAdmField
            End Get
            Set
                Me.nroIntCancProcAdmField = value
                ' The setter does not touch nroIntCancProcAdmSpecified. Worked example: setting
                ' nroIntCancProcAdm = 42 alone sends nothing for it; setting
                ' nroIntCancProcAdmSpecified = True as well sends 42.
                Me.RaisePropertyChanged("nroIntCancProcAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs the flag with its value purely by the name suffix "Specified".
        ''' Renaming either member silently breaks the pairing. XmlIgnore keeps the flag itself off
        ''' the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancProcAdmSpecified() As Boolean
            Get
                Return Me.nroIntCancProcAdmFieldSpecified
            End Get
            Set
                Me.nroIntCancProcAdmFieldSpecified = value
                ' When reading XML that contains the element, the serializer sets this flag to
                ' True through the setter, so this notification also fires during deserialization.
                Me.RaisePropertyChanged("nroIntCancProcAdmSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancProcAdm() As Integer
            Get
                Return Me.nroIntMotCancProcAdmField
            End Get
            Set
                Me.nroIntMotCancProcAdmField = value
                ' Same rule as nroIntCancProcAdm: the value reaches the XML only while
                ' nroIntMotCancProcAdmSpecified is True.
                Me.RaisePropertyChanged("nroIntMotCancProcAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancProcAdmSpecified() As Boolean
            Get
                Return Me.nroIntMotCancProcAdmFieldSpecified
            End Get
            Set
                Me.nroIntMotCancProcAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancProcAdmSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntProcessoAdm() As Integer
            Get
                Return Me.nroIntProcessoAdmField
            End Get
            Set
                Me.nroIntProcessoAdmField = value
                ' Same rule again: nroIntProcessoAdm is only sent with nroIntProcessoAdmSpecified
                ' set, so a value of 0 and an absent element stay distinct.
                Me.RaisePropertyChanged("nroIntProcessoAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcessoAdmSpecified() As Boolean
            Get
                Return Me.nroIntProcessoAdmFieldSpecified
            End Get
            Set
                Me.nroIntProcessoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcessoAdmSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each Specified flag change raises its own notification, separate from the one for
            ' its value, so a listener sees two events when both are set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' controlePropriedadesOrg serializes eight elements in Order 0 to 7: two Dates, four Strings
    ''' and two Longs. The Dates and Longs each have a Specified flag that decides whether they are
    ''' written. The Strings are written unless Nothing. Because the value setters never change the
    ''' flags, callers must set each flag with its value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue. It is only written if ctrDthAtuSpecified is True, so
        ''' with the flag left False that placeholder never reaches the service.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Defaults to False, which keeps ctrDthAtu out of the XML even after a date has been
        ''' assigned to it.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Same role for ctrDthInc. A new instance has both date flags False, so neither date is
        ''' sent.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' An unset Long is 0. With ctrUsuAtuSpecified left False it is not sent, so a 0 appears on
        ''' the wire only when the flag is set to True on purpose.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Date is written as an XML dateTime value, and only while ctrDthAtuSpecified is True.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' On deserialization this becomes True when the element is present, so code can
                ' tell a received date from the default placeholder.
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
        ''' Strings have no Specified flag. Nothing omits the element, while an empty string sends
        ''' an empty element.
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
        ''' Same Nothing-versus-empty rule as ctrNroIpAtu.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: ctrUsuAtu = 7 with ctrUsuAtuSpecified = True sends 7; with the flag
        ''' False the element is left out and the service sees no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag in the type; it pairs with ctrUsuInc, whose Order 7 makes it the final element
        ''' written.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in every class here, the event is raised on each set, including during
            ' deserialization, before any outside handler could usually be attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
