' Defines the XML-serializable classes that carry data to and from a report service. Each request
' wrapper holds one relatorioED in an arg0 element, and each response wrapper returns one in a
' return element. The ordem, propriedadesLista and fiscEncerradaEncam classes are nested data
' shapes. XmlSerializer builds and reads all of them, writing child elements unqualified and in
' the sequence set by each Order value. Every class follows one pattern: a private backing field,
' and a public property whose setter stores the value and then raises PropertyChanged with the
' property's name through a protected helper.
Option Strict On
Option Explicit On

Namespace RelatorioWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioPorItemCriterioEDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the response's single return element; it stays Nothing when the reply
        ''' carries no such element, so callers must be ready for a missing result.
        ''' </summary>
        Private returnField As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As relatorioED
            Get
                ' Only assigning the property raises PropertyChanged, so changes made later inside
                ' the returned relatorioED go unreported by this class.
                Return Me.returnField
            End Get
            Set
                ' The value is stored before the notification is raised, so a handler that reads
                ' [return] sees the new value; swapping these two lines would hand listeners the
                ' old one.
                Me.returnField = value
                ' The name is passed as "return" without the brackets, matching the property name
                ' that binding code looks up; the event fires on every assignment, even one that
                ' repeats the current value or sets Nothing.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged; within this class it is raised only by
        ''' RaisePropertyChanged, which the setter calls.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can announce their own properties; when no handler is
        ''' attached, RaiseEvent does nothing and needs no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built for each call, and Me is passed as the
            ' sender so a shared handler can tell instances apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioPorItemCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload written as the arg0 element; if it is Nothing, XmlSerializer omits the
        ''' element because IsNullable is not set.
        ''' </summary>
        Private arg0Field As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                ' Hands back whatever the last assignment or deserialization stored, with no
                ' defaulting.
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing is accepted and still notifies listeners.
                Me.arg0Field = value
                ' The string must stay identical to the property name, or listeners keyed on
                ' "arg0" will miss the change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Any handler attached here runs synchronously inside the setter, before the assignment
        ''' statement returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Takes the property name as plain text, so renaming a property without renaming its
        ''' string silently breaks notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run on the calling thread, in the order they were attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoTotalPorTrimestreEDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result holder for the quarterly total response; deserialization fills it through the
        ''' [return] setter, so a listener attached beforehand would be notified.
        ''' </summary>
        Private returnField As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As relatorioED
            Get
                ' Returns Nothing when the return element was absent from the reply.
                Return Me.returnField
            End Get
            Set
                ' No check compares the old and new values; every assignment overwrites the field.
                Me.returnField = value
                ' Fires after the field is updated, so the event always reports a state already in
                ' place.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as the other wrappers; subscribers are not copied or cleared by
        ''' anything in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than private, so a derived type can reuse the same notification path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me, never the relatorioED held in the field.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoTotalPorTrimestreED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument for the quarterly total request; Order 0 makes arg0 the first and only child
        ''' element.
        ''' </summary>
        Private arg0Field As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                ' The getter returns the stored field without side effects, so reading it
                ' repeatedly never raises events.
                Return Me.arg0Field
            End Get
            Set
                ' Stores the caller's value as given, with no validation.
                Me.arg0Field = value
                ' Notification follows the store, matching every other setter in this namespace.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is raised until a setter runs; constructing the object raises no event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by this class's single property; any new property must call it with its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One event argument object is created for each change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result holder for the regional quarterly response; its shape matches the other response
        ''' wrappers, differing only in the XML type it is bound to.
        ''' </summary>
        Private returnField As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As relatorioED
            Get
                ' A Nothing result here means the element was absent, not that an empty report
                ' arrived.
                Return Me.returnField
            End Get
            Set
                ' Overwrites any earlier result; the previous reference is not kept.
                Me.returnField = value
                ' Raised even when the new value equals the old one.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Consumers wanting change notification must subscribe before assigning or deserializing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no handlers attached, this call costs only the argument allocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The property name travels as text, so handlers compare strings to pick the changed
            ' member.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument for the regional quarterly request, written as arg0.
        ''' </summary>
        Private arg0Field As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                ' Returns the stored reference or Nothing.
                Return Me.arg0Field
            End Get
            Set
                ' Accepts Nothing, which drops the arg0 element on serialization.
                Me.arg0Field = value
                ' Keeps the event name in step with the property name.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for data binding; no member here removes handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single entry point for raising the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises synchronously, so an exception in a handler propagates out of the setter that
            ' triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result holder for the per-accredited quarterly response.
        ''' </summary>
        Private returnField As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As relatorioED
            Get
                ' Reading never alters state.
                Return Me.returnField
            End Get
            Set
                ' The field is replaced whole; no merging with an earlier result takes place.
                Me.returnField = value
                ' Same notify-after-store order as all setters.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements the interface event directly; no custom add or remove logic applies.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Callers pass the exact property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each raise creates fresh event arguments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument for the per-accredited quarterly request.
        ''' </summary>
        Private arg0Field As relatorioED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                ' Returns whatever was last stored.
                Return Me.arg0Field
            End Get
            Set
                ' Stores without copying or checking.
                Me.arg0Field = value
                ' Notifies with the name "arg0".
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from the setter via the helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to False, so a new ordem, or one read without a crescente element, carries
        ''' False; Order 0 writes it before propriedade, e.g. True and "nome" give
        ''' &lt;crescente&gt;true&lt;/crescente&gt;&lt;propriedade&gt;nome&lt;/propriedade&gt;.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Defaults to Nothing, which XmlSerializer leaves out of the XML instead of writing an
        ''' empty element.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                ' Always yields True or False, never Nothing, since Boolean is a value type.
                Return Me.crescenteField
            End Get
            Set
                ' Stored before notifying listeners.
                Me.crescenteField = value
                ' Raised even when the flag is set to its current value.
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                ' May return Nothing if the property was never set.
                Return Me.propriedadeField
            End Get
            Set
                ' The text is stored as given, with no trimming or checking against any list of
                ' names.
                Me.propriedadeField = value
                ' Notifies with "propriedade".
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for binding to sort settings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by both properties of ordem.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A handler learns which of the two properties changed from the name passed in the
            ' arguments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because XmlElement rather than XmlArray is used, each entry becomes its own ordenacao
        ''' element with no wrapper, so two entries give two sibling ordenacao elements, then
        ''' primeiro, then quantidade; IsNullable marks a Nothing entry with xsi:nil instead of
        ''' skipping it.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Integer defaulting to 0; as a value type it is always written, even when never assigned.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Integer defaulting to 0 and written after primeiro because of its Order 2.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the array itself, so replacing an entry such as ordenacao(0) changes
                ' this object without raising PropertyChanged.
                Return Me.ordenacaoField
            End Get
            Set
                ' Replaces the whole array reference.
                Me.ordenacaoField = value
                ' Fires only for whole-array assignment, never for edits inside it.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                ' Returns 0 unless a value was assigned or deserialized.
                Return Me.primeiroField
            End Get
            Set
                ' No range check applies, so negative values are stored and serialized as given.
                Me.primeiroField = value
                ' Notifies with "primeiro".
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                ' Returns 0 unless set.
                Return Me.quantidadeField
            End Get
            Set
                ' Any Integer is accepted, including 0 and negatives.
                Me.quantidadeField = value
                ' Notifies with "quantidade".
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' One event covers all three properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper called by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Partial Public Class fiscEncerradaEncam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each encaminhamentoED is written as its own encaminhamentos element with no wrapper, and
        ''' IsNullable writes a Nothing entry as xsi:nil; the whole list comes before
        ''' fiscalizacaoED, per Order.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
    
        ''' <summary>
        ''' Written after every encaminhamentos element, per Order 1; the property shares its name
        ''' with its type, so the element is also named fiscalizacaoED.
        ''' </summary>
        Private fiscalizacaoEDField As fiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                ' Returns the array itself; edits to its entries raise no event.
                Return Me.encaminhamentosField
            End Get
            Set
                ' Replaces the array reference in one step.
                Me.encaminhamentosField = value
                ' Notifies with "encaminhamentos".
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fiscalizacaoED() As fiscalizacaoED
            Get
                ' Returns Nothing when the element was absent.
                Return Me.fiscalizacaoEDField
            End Get
            Set
                ' Stored as given.
                Me.fiscalizacaoEDField = value
                ' The string names the property, which here also matches the type name.
                Me.RaisePropertyChanged("fiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Event shared by both properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper used by both setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call creates new arguments carrying the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
