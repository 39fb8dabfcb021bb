' Defines the XML data types and SOAP message wrappers for the CriterioFiscDenunciaRNImpl service
' contract, together with a WCF client class that calls that contract. Callers use the client's
' plain methods: altera, consulta, exclui, excluiLista, inclui and lista. Each one packs its
' arguments into a request message class and passes it through the interface method to the
' ClientBase channel. Where the reply has a value, the method then unwraps the response's [return]
' member. The MessageContract wrapper names and element Order values fix the wire layout. The
' INotifyPropertyChanged classes are written and read by XmlSerializer, and they notify on every
' setter call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CriterioFiscDenunciaWS
    
    ''' <summary>
    ''' Carries no data, so its XML form is an empty element in the service namespace. It has no
    ''' properties, so nothing in the class itself ever raises PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the name through as given, without checking it against real members, so a
        ''' mistyped name reaches listeners unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. While it is Nothing, XmlSerializer writes no arg0 element at all,
        ''' because IsNullable is not set and so no nil marker is written.
        ''' </summary>
        Private arg0Field As criterioFiscDenunciaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As criterioFiscDenunciaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires on every assignment, even when the new value equals the old one. It fires
                ' after the field is stored, so a listener that reads arg0 sees the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/")>  _
    Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short can never be Nothing, so whether this element is sent is tracked by
        ''' codGddTipoDestinoFieldSpecified rather than by the value.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' Defaults to False, and while it is False XmlSerializer leaves codGddTipoDestino out of
        ''' the XML even if it was set. When reading, the serializer sets it to True only if the
        ''' element was present.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type needs no Specified flag: the dadosSessao element is omitted when this
        ''' is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscDenunciaField As Integer
        
        ''' <summary>
        ''' Same pairing as codGddTipoDestino: this flag decides whether nroIntCritFiscDenuncia is
        ''' written.
        ''' </summary>
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private nroIntTpDesCritDenuField As Integer
        
        ''' <summary>
        ''' Decides whether nroIntTpDesCritDenu is written. If it is left False, the number is
        ''' dropped from the message.
        ''' </summary>
        Private nroIntTpDesCritDenuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' Storing a value does not touch codGddTipoDestinoSpecified. For example, setting
                ' codGddTipoDestino = 5 and nothing else still sends no codGddTipoDestino element.
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                ' The Specified properties are XmlIgnore, so they never appear as elements
                ' themselves, yet they still raise change notifications like the data properties.
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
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
                ' Order 1 places dadosSessao after codGddTipoDestino and before the two integer
                ' elements.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                ' When reading, a 0 here and an absent element look the same, unless
                ' nroIntCritFiscDenunciaSpecified is checked as well.
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpDesCritDenu() As Integer
            Get
                ' Order 3 puts this element last. Every element in the class has an Order, and
                ' XmlSerializer rejects a type that mixes ordered and unordered elements, so a new
                ' property needs its own Order value.
                Return Me.nroIntTpDesCritDenuField
            End Get
            Set
                Me.nroIntTpDesCritDenuField = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDesCritDenuSpecified() As Boolean
            Get
                Return Me.nroIntTpDesCritDenuFieldSpecified
            End Get
            Set
                ' Same rule as the other flags: the value of nroIntTpDesCritDenu is ignored when
                ' this flag is False.
                Me.nroIntTpDesCritDenuFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenuSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from the setters above, each passing its own property name as a literal, so
        ''' renaming a property means changing that string too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as altera: one optional arg0 element of type criterioFiscDenunciaED at Order
        ''' 0.
        ''' </summary>
        Private arg0Field As criterioFiscDenunciaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As criterioFiscDenunciaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies after storing, like the other setters, with no equality check.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        ''' <summary>
        ''' With IsWrapped True, the body is an altera element in the service namespace with an
        ''' unqualified arg0 inside it. The wrapper name, namespace and Order must stay as they are
        ''' for the message to match the contract. The parameterless constructor lets the message
        ''' serializer create the object before filling arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED)
            MyBase.New
            ' Stores whatever reference is passed, including Nothing, and in that case no arg0
            ' element is sent.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class alteraResponse1

        ''' <summary>
        ''' Maps to an empty alteraResponse wrapper element. The reply holds no values, so receiving
        ''' it only shows that the call ended without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        ''' <summary>
        ''' The body is a consulta wrapper holding a single arg0 element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED)
            MyBase.New
            ' Assigns the argument directly; the constructor does not validate it.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class consultaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As criterioFiscDenunciaED
        
        ''' <summary>
        ''' The field is written [return] because Return is a Visual Basic keyword; on the wire the
        ''' element is simply named return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As criterioFiscDenunciaED)
            MyBase.New
            ' Mainly useful for building a reply by hand; the client normally fills this field by
            ' deserializing the reply.
            Me.[return] = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' XmlElement("arg0") on an array writes each item as its own sibling arg0 element with no
        ''' enclosing list element. For example, three items give three arg0 elements directly
        ''' inside excluiLista, while an empty array or Nothing gives none.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As criterioFiscDenunciaED)
            MyBase.New
            ' Keeps the caller's array as passed; the items are read only when the message is
            ' serialized.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiListaResponse1

        ''' <summary>
        ''' Maps to an empty excluiListaResponse wrapper, so the reply carries no values back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        ''' <summary>
        ''' The body is an exclui wrapper holding a single arg0 element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class excluiResponse1

        ''' <summary>
        ''' Maps to an empty excluiResponse wrapper, so the reply carries no values back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class incluiRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        ''' <summary>
        ''' The body is an inclui wrapper holding a single arg0 element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As criterioFiscDenunciaED
        
        ''' <summary>
        ''' The body is an incluiResponse wrapper whose return element is read into [return].
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reply value directly, without checking it.
        ''' </summary>
        Public Sub New(ByVal [return] As criterioFiscDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Holds two body parts, arg0 at Order 0 and arg1 at Order 1, so inside the lista wrapper
        ''' arg0 must come before arg1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            ' Either argument may be Nothing, and then its element is left out of the message.
            Me.arg1 = arg1
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://criteriofiscdenuncia.caf.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://criteriofiscdenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' Each return element in the listaResponse wrapper becomes one array item. For example, a
        ''' reply with two return elements fills an array of length 2.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array directly, without copying or checking it.
        ''' </summary>
        Public Sub New(ByVal [return]() As criterioFiscDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CriterioFiscDenunciaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl)
        Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl
        
        ''' <summary>
        ''' Uses the client endpoint configured for the CriterioFiscDenunciaRNImpl contract.
        ''' ClientBase throws if the configuration has none, or more than one that fits.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Looks up the client endpoint entry by its configuration name and takes both the binding
        ''' and the address from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding from the named entry but sends to remoteAddress instead of the
        ''' configured address. The string is turned into an endpoint address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the caller supplies an EndpointAddress object, which
        ''' can also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration entry, because the binding and address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Implements the interface's altera under a different name, and EditorBrowsable Advanced
        ''' hides it from default IntelliSense lists. It sends the request on MyBase.Channel, which
        ''' ClientBase opens on first use. Communication errors and SOAP faults reach the caller as
        ''' exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CriterioFiscDenunciaWS_CriterioFiscDenunciaRNImpl_altera(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.alteraRequest) As ZALRIVO.CriterioFiscDenunciaWS.alteraResponse1 _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function

        ''' <summary>
        ''' Wraps arg0 in an alteraRequest and sends it. The cast to CriterioFiscDenunciaRNImpl is
        ''' what reaches the interface method above, since the class exposes that method under
        ''' another name.
        ''' </summary>
        Public Sub altera(ByVal arg0 As criterioFiscDenunciaED)
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.alteraRequest = New ZALRIVO.CriterioFiscDenunciaWS.alteraRequest()
            inValue.arg0 = arg0
            ' Blocks until the reply or a fault arrives; the empty reply gives nothing to hand
            ' back.
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.alteraResponse1 = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).altera(inValue)
        End Sub

        ''' <summary>
        ''' Sends a consultaRequest on the shared channel and returns the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CriterioFiscDenunciaWS_CriterioFiscDenunciaRNImpl_consulta(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.consultaRequest) As ZALRIVO.CriterioFiscDenunciaWS.consultaResponse1 _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function

        ''' <summary>
        ''' Same sending pattern as altera, then unwraps [return]. If the reply has no return
        ''' element, the field stays Nothing and the caller gets Nothing.
        ''' </summary>
        Public Function consulta(ByVal arg0 As criterioFiscDenunciaED) As criterioFiscDenunciaED
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.consultaRequest = New ZALRIVO.CriterioFiscDenunciaWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.consultaResponse1 = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).consulta(inValue)
            ' The object returned is built from the reply XML, so it is a different instance from
            ' arg0.
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Sends an excluiListaRequest on the shared channel and returns the empty wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CriterioFiscDenunciaWS_CriterioFiscDenunciaRNImpl_excluiLista(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.excluiListaRequest) As ZALRIVO.CriterioFiscDenunciaWS.excluiListaResponse1 _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function

        ''' <summary>
        ''' Sends the whole array in a single message, one arg0 element per item. The code here does
        ''' not check arg0 before sending it.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As criterioFiscDenunciaED)
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.excluiListaRequest = New ZALRIVO.CriterioFiscDenunciaWS.excluiListaRequest()
            inValue.arg0 = arg0
            ' Blocks until the reply or a fault arrives; there is no value to return.
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.excluiListaResponse1 = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).excluiLista(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CriterioFiscDenunciaWS_CriterioFiscDenunciaRNImpl_exclui(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.excluiRequest) As ZALRIVO.CriterioFiscDenunciaWS.excluiResponse1 _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.exclui
            ' Sends an excluiRequest on the shared channel and returns the empty wrapper.
            Return MyBase.Channel.exclui(request)
        End Function

        ''' <summary>
        ''' Wraps the single item in an excluiRequest and sends it through the interface method.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As criterioFiscDenunciaED)
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.excluiRequest = New ZALRIVO.CriterioFiscDenunciaWS.excluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.excluiResponse1 = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).exclui(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CriterioFiscDenunciaWS_CriterioFiscDenunciaRNImpl_inclui(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.incluiRequest) As ZALRIVO.CriterioFiscDenunciaWS.incluiResponse1 _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.inclui
            ' Sends an incluiRequest on the shared channel and returns the wrapper with the reply
            ' value.
            Return MyBase.Channel.inclui(request)
        End Function

        ''' <summary>
        ''' Same pattern as consulta. The result comes from the reply's return element, not from
        ''' arg0, so any values the reply adds show up only in the returned object.
        ''' </summary>
        Public Function inclui(ByVal arg0 As criterioFiscDenunciaED) As criterioFiscDenunciaED
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.incluiRequest = New ZALRIVO.CriterioFiscDenunciaWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.incluiResponse1 = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' This overload implements the interface directly and is Public under the same name as the
        ''' one below. Visual Basic picks between them by argument types, so passing a listaRequest
        ''' calls this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.CriterioFiscDenunciaWS.listaRequest) As ZALRIVO.CriterioFiscDenunciaWS.listaResponse _
                    Implements ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Builds a listaRequest from both arguments. Calling through the interface lands in the
        ''' overload above, and the method returns its [return] array, which is Nothing when the
        ''' reply holds no return elements.
        ''' </summary>
        Public Function lista(ByVal arg0 As criterioFiscDenunciaED, ByVal arg1 As propriedadesLista) As criterioFiscDenunciaED()
            Dim inValue As ZALRIVO.CriterioFiscDenunciaWS.listaRequest = New ZALRIVO.CriterioFiscDenunciaWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast makes sure the interface mapping is used, even though a direct call with a
            ' listaRequest would also resolve to the same overload.
            Dim retVal As ZALRIVO.CriterioFiscDenunciaWS.listaResponse = CType(Me, ZALRIVO.CriterioFiscDenunciaWS.CriterioFiscDenunciaRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class

End Namespace
