' Provides a SOAP client for a remote contract service with three operations: consulta, altera and
' lista. Each operation has two methods on ContratoSoapClient. One forwards a request wrapper
' object straight to the WCF channel. The other builds that wrapper from a plain argument, calls
' through the ContratoSoap interface and returns the reply's return member. The payload types
' appED and propLista raise PropertyChanged on every property set, and contratoED is registered as
' a known subtype of appED so it can be serialized in appED's place.
Option Explicit On
Option Strict On

Imports System.ServiceModel
Imports System.ComponentModel

Namespace SngContratoWS
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.det.teltalix.com/"),  _
 Global.System.Xml.Serialization.XmlIncludeAttribute(GetType(contratoED)),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public MustInherit Class appED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until the setter runs, so an appED created without assigning propLista sends
    ''' no paging values.
    ''' </summary>
    Private propListaField As propLista
    
    ''' <summary>
    ''' Order 0 makes propLista the first element serialized for appED, and Unqualified writes it
    ''' without a namespace prefix.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property propLista() As propLista
        Get
            Return Me.propListaField
        End Get
        Set
            Me.propListaField = value
            ' Notification fires on every assignment, even when the same instance is assigned
            ' again, because no equality check is made.
            Me.RaisePropertyChanged("propLista")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reads the event's backing delegate into a local first, so a handler removed between the
        ' Nothing check and the call cannot cause a null invocation.
        Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the call does nothing, so setters are safe to use before any binding
        ' exists.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class propLista
    Inherits Global.System.Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to 0, so an unset inicio is still sent as 0 and never omitted.
    ''' </summary>
    Private inicioField As Integer
    
    ''' <summary>
    ''' Also defaults to 0. A new propLista with only inicio set therefore carries tamanho 0.
    ''' </summary>
    Private tamanhoField As Integer
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property inicio() As Integer
        Get
            Return Me.inicioField
        End Get
        Set
            Me.inicioField = value
            Me.RaisePropertyChanged("inicio")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places tamanho after inicio in the XML, matching the sequence the service's schema
    ''' expects.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property tamanho() As Integer
        Get
            Return Me.tamanhoField
        End Get
        Set
            Me.tamanhoField = value
            Me.RaisePropertyChanged("tamanho")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as in appED, kept separately because propLista does not
    ''' inherit from appED.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class ContratoSoapClient
    Inherits Global.System.ServiceModel.ClientBase(Of DRALAVO.SngContratoWS.ContratoSoap)
    Implements DRALAVO.SngContratoWS.ContratoSoap
    
    ''' <summary>
    ''' Uses the single client endpoint configured for ContratoSoap in the application
    ''' configuration. ClientBase throws if that choice is ambiguous or missing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration when more than one exists for this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration but replaces its address with remoteAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As Global.System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As Global.System.ServiceModel.Channels.Binding, ByVal remoteAddress As Global.System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface member that hands the message-contract request to the underlying channel
    ''' unchanged. It is hidden from ordinary IntelliSense because callers normally use the overload
    ''' below.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SngContratoWS_ContratoSoap_consulta(ByVal request As DRALAVO.SngContratoWS.consulta) As DRALAVO.SngContratoWS.consultaResponse Implements DRALAVO.SngContratoWS.ContratoSoap.consulta
        Return MyBase.Channel.consulta(request)
    End Function
    
    ''' <summary>
    ''' For example, consulta(42) builds a consulta wrapper with nroIntContrato = 42, sends it and
    ''' returns the contratoED from the response. If the reply has no return element, the result is
    ''' Nothing.
    ''' </summary>
    Public Function consulta(ByVal nroIntContrato As Long) As DRALAVO.SngContratoWS.contratoED
        Dim inValue As DRALAVO.SngContratoWS.consulta = New DRALAVO.SngContratoWS.consulta()
        inValue.nroIntContrato = nroIntContrato
        ' The cast is needed to reach the interface member, because the class's own consulta only
        ' accepts a Long and cannot take the wrapper.
        Dim retVal As DRALAVO.SngContratoWS.consultaResponse = CType(Me,DRALAVO.SngContratoWS.ContratoSoap).consulta(inValue)
        ' Unwraps the single body member; callers never see the consultaResponse object.
        Return retVal.[return]
    End Function
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SngContratoWS_ContratoSoap_altera(ByVal request As DRALAVO.SngContratoWS.altera) As DRALAVO.SngContratoWS.alteraResponse Implements DRALAVO.SngContratoWS.ContratoSoap.altera
        ' Forwards the altera wrapper unchanged to the channel.
        Return MyBase.Channel.altera(request)
    End Function
    
    ''' <summary>
    ''' The object passed in is not updated. The contract the service sends back is a separately
    ''' deserialized instance, so callers must use the return value to see server-side changes.
    ''' </summary>
    Public Function altera(ByVal contratoED As DRALAVO.SngContratoWS.contratoED) As DRALAVO.SngContratoWS.contratoED
        Dim inValue As DRALAVO.SngContratoWS.altera = New DRALAVO.SngContratoWS.altera()
        inValue.contratoED = contratoED
        Dim retVal As DRALAVO.SngContratoWS.alteraResponse = CType(Me,DRALAVO.SngContratoWS.ContratoSoap).altera(inValue)
        Return retVal.[return]
    End Function
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SngContratoWS_ContratoSoap_lista(ByVal request As DRALAVO.SngContratoWS.lista) As DRALAVO.SngContratoWS.listaResponse Implements DRALAVO.SngContratoWS.ContratoSoap.lista
        Return MyBase.Channel.lista(request)
    End Function
    
    ''' <summary>
    ''' Sends the given contratoED as the request argument and returns every contratoED in the reply
    ''' as an array. Its inherited propLista travels with it, so inicio and tamanho are part of the
    ''' request.
    ''' </summary>
    Public Function lista(ByVal contratoPesqED As DRALAVO.SngContratoWS.contratoED) As DRALAVO.SngContratoWS.contratoED()
        Dim inValue As DRALAVO.SngContratoWS.lista = New DRALAVO.SngContratoWS.lista()
        inValue.contratoPesqED = contratoPesqED
        Dim retVal As DRALAVO.SngContratoWS.listaResponse = CType(Me,DRALAVO.SngContratoWS.ContratoSoap).lista(inValue)
        ' Callers should check for Nothing as well as an empty array before iterating.
        Return retVal.[return]
    End Function
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class consulta
    
    ''' <summary>
    ''' IsWrapped makes the body a single consulta element in the service namespace, with
    ''' nroIntContrato as an unqualified child.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public nroIntContrato As Long
    
    ''' <summary>
    ''' The parameterless constructor lets the client code above create the wrapper and then fill
    ''' the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Alternative construction that sets the identifier in one step; the result is equivalent to
    ''' the two-step form used in consulta.
    ''' </summary>
    Public Sub New(ByVal nroIntContrato As Long)
        MyBase.New
        Me.nroIntContrato = nroIntContrato
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class consultaResponse
    
    ''' <summary>
    ''' Holds the single contract returned by consulta, read from the unqualified return element.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As DRALAVO.SngContratoWS.contratoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As DRALAVO.SngContratoWS.contratoED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class altera
    
    ''' <summary>
    ''' Carries the contract to be changed as the only body member of the altera wrapper.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0)>  _
    Public contratoED As DRALAVO.SngContratoWS.contratoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal contratoED As DRALAVO.SngContratoWS.contratoED)
        MyBase.New
        Me.contratoED = contratoED
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class alteraResponse
    
    ''' <summary>
    ''' Receives the contract the service returns after altera, from the unqualified return element.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As DRALAVO.SngContratoWS.contratoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal [return] As DRALAVO.SngContratoWS.contratoED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class lista
    
    ''' <summary>
    ''' Carries the contratoED sent to lista as the only body member of the lista wrapper.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public contratoPesqED As DRALAVO.SngContratoWS.contratoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal contratoPesqED As DRALAVO.SngContratoWS.contratoED)
        MyBase.New
        Me.contratoPesqED = contratoPesqED
    End Sub
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
Partial Public Class listaResponse
    
    ''' <summary>
    ''' Naming the element "return" on an array makes each item a repeated sibling return element,
    ''' with no enclosing array element. For example, three contracts arrive as three return
    ''' elements.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.det.teltalix.com/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As DRALAVO.SngContratoWS.contratoED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as given, without copying it.
    ''' </summary>
    Public Sub New(ByVal [return]() As DRALAVO.SngContratoWS.contratoED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class
End Namespace
