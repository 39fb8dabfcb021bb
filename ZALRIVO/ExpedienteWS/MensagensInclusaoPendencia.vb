Option Strict Off
Option Explicit On


Namespace ExpedienteWS
    
    ''' <summary>
    ''' Wraps two parts inside one lista element in the expediente namespace. Each part is an
    ''' unqualified child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0. Swapping the Order values changes the element sequence
        ''' the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both parts in parameter order. Either may be Nothing, since no check is made.
        ''' </summary>
        Public Sub New(ByVal arg0 As expedienteED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper. The call returns no data, only completion or a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="distribuirExpedienteResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class distribuirExpedienteResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The single reply part is named return, so callers read the result through the [return]
    ''' field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaExistenciaDistrExpFiscalResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaExistenciaDistrExpFiscalResponse1
        
        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword. The element written and read is plain
        ''' return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As distribuicaoExpedienteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts Nothing without a check.
        ''' </summary>
        Public Sub New(ByVal [return] As distribuicaoExpedienteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the message-contract classes above, inclui is an XmlSerializer type with a private
    ''' field behind a property. Every set raises PropertyChanged, so a bound view refreshes on each
    ''' assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. A Nothing reference is left out of the XML.
        ''' </summary>
        Private arg0Field As expedienteED
        
        ''' <summary>
        ''' Order 0 fixes this as the first child element. Once one member carries Order,
        ''' XmlSerializer requires it on every serialized member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As expedienteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is set before the event, so handlers that read arg0 see the new value.
                Me.arg0Field = value
                ' No equality check is made. Assigning the same value again still raises the
                ' event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter. An exception from a handler leaves the
        ''' field already changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the name through unchecked. A misspelled name leaves bindings stale without any
        ''' error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, which is the case while
            ' XmlSerializer fills a new instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' incluiResponse is the reply counterpart of inclui: one expedienteED under a return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As expedienteED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As expedienteED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name is return without brackets, matching the property name that
                ' reflection and binding see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-argument pattern as inclui, but it carries a historicoFiscalizacaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class existeExpedientePendenciaApontamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As historicoFiscalizacaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As historicoFiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply type holding one Boolean under a return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class existeExpedientePendenciaApontamentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean defaults to False and has no Specified flag. The element is therefore always
        ''' written. When it is missing on read, the value stays False, indistinguishable from an
        ''' explicit False.
        ''' </summary>
        Private returnField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                ' Assigns first, then notifies, the same order used by every setter in this file.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
