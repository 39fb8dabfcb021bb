Option Strict On
Option Explicit On


Namespace MidiaWS
    
    ''' <summary>
    ''' The wrapper name, not the class name, is what matches the service: with IsWrapped true, the
    ''' body is a consultaSimples element in the service namespace, and arg0 is its child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' Order 0 places arg0 first inside the wrapper. Unqualified form writes the arg0 element
        ''' without the service namespace even though its wrapper has one, so changing either
        ''' attribute alters the XML the service must accept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        ''' <summary>
        ''' The empty constructor lets the client create the message first and set arg0 afterwards,
        ''' as the consultaSimples convenience method does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference unchanged, so Nothing here sends a request whose arg0 is
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The class is named consultaSimplesResponse1, but WrapperName still binds it to the
    ''' consultaSimplesResponse element, so the class can be renamed without changing the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Return is a Visual Basic keyword, so the field is bracketed; the XML element it maps to
        ''' is still named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As midiaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as consultaSimplesRequest, but the different wrapper name makes it a
    ''' separate service operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one midiaED back from the consulta operation in its return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As midiaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the array for excluiLista; this is the only request here that carries more than one
    ''' midiaED in a single part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' XmlElement with an explicit name on an array writes each item as a repeated sibling arg0
        ''' element directly under the wrapper, with no container element; three items give three
        ''' arg0 elements inside excluiLista.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members: the excluiListaResponse wrapper carries no data back, so a reply only
    ''' tells the caller that the call finished without a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiMidiasFiscalizacao", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class excluiMidiasFiscalizacaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Also has no body members, so the excluiMidiasFiscalizacao reply carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiMidiasFiscalizacaoResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class excluiMidiasFiscalizacaoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the inclui operation, holding the single midiaED to send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The inclui reply sends a midiaED back, which the client's inclui method returns to its
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As midiaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' The lista request carries two body parts; this one has Order 0, so it is written first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        ''' <summary>
        ''' Order 1 places the propriedadesLista after arg0 in the lista wrapper, and the
        ''' two-argument lista method sets both parts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As midiaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the single-result replies, this class keeps the plain name listaResponse, with no
    ''' numeric suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' As with excluiLista's arg0, each midiaED in the result arrives as its own repeated
        ''' return element directly under listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As midiaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaPorAvaliacao; it takes one midiaED and, unlike lista, no propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorAvaliacao", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class listaPorAvaliacaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As midiaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorAvaliacaoResponse", WrapperNamespace:="http://midia.example/", IsWrapped:=true)>  _
    Public Class listaPorAvaliacaoResponse
        
        ''' <summary>
        ''' Repeated return elements are collected into this array, the same as for listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://midia.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As midiaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As midiaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Implements the service interface on top of ClientBase, whose Channel property supplies the
    ''' proxy that sends each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MidiaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.MidiaWS.MidiaRNImpl)
        Implements ZALRIVO.MidiaWS.MidiaRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase reads the endpoint for this contract from the
        ''' application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration entry but sends to remoteAddress instead
        ''' of the address stored there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint fully in code from the binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This method implements the interface member altera under a different name, which leaves
        ''' the name altera free for the simpler one-argument method. EditorBrowsable Advanced hides
        ''' it from the usual member lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_altera(ByVal request As ZALRIVO.MidiaWS.alteraRequest) As ZALRIVO.MidiaWS.alteraResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.altera
            ' Forwards the message object unchanged to the ClientBase channel; transport errors
            ' and faults come back as exceptions.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Puts arg0 into a new alteraRequest and sends it through the interface.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALRIVO.MidiaWS.midiaED)
            Dim inValue As ZALRIVO.MidiaWS.alteraRequest = New ZALRIVO.MidiaWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast is needed because the interface method's public name here is
            ' MidiaWS_MidiaRNImpl_altera; calling through MidiaRNImpl sends the call to it. retVal
            ' is never read, so a successful reply is simply discarded.
            Dim retVal As ZALRIVO.MidiaWS.alteraResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_consultaSimples(ByVal request As ZALRIVO.MidiaWS.consultaSimplesRequest) As ZALRIVO.MidiaWS.consultaSimplesResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Packs arg0 into a consultaSimplesRequest, sends it, and hands back only the [return]
        ''' field of the reply.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALRIVO.MidiaWS.midiaED) As ZALRIVO.MidiaWS.midiaED
            Dim inValue As ZALRIVO.MidiaWS.consultaSimplesRequest = New ZALRIVO.MidiaWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.consultaSimplesResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).consultaSimples(inValue)
            ' If the reply has no return element, the field stays Nothing and the caller receives
            ' Nothing.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_consulta(ByVal request As ZALRIVO.MidiaWS.consultaRequest) As ZALRIVO.MidiaWS.consultaResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, send and unwrap steps as consultaSimples, but through the
        ''' consulta operation.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALRIVO.MidiaWS.midiaED) As ZALRIVO.MidiaWS.midiaED
            Dim inValue As ZALRIVO.MidiaWS.consultaRequest = New ZALRIVO.MidiaWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.consultaResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_excluiLista(ByVal request As ZALRIVO.MidiaWS.excluiListaRequest) As ZALRIVO.MidiaWS.excluiListaResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Passes the caller's array reference into the request as it is. Each element then goes
        ''' out as one arg0 element, and the empty reply is discarded.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As ZALRIVO.MidiaWS.midiaED)
            Dim inValue As ZALRIVO.MidiaWS.excluiListaRequest = New ZALRIVO.MidiaWS.excluiListaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.excluiListaResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_excluiMidiasFiscalizacao(ByVal request As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoRequest) As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.excluiMidiasFiscalizacao
            Return MyBase.Channel.excluiMidiasFiscalizacao(request)
        End Function
        
        ''' <summary>
        ''' Sends one midiaED through excluiMidiasFiscalizacao; the reply has no body, so only a
        ''' fault or exception reports a failure.
        ''' </summary>
        Public Sub excluiMidiasFiscalizacao(ByVal arg0 As ZALRIVO.MidiaWS.midiaED)
            Dim inValue As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoRequest = New ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).excluiMidiasFiscalizacao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_inclui(ByVal request As ZALRIVO.MidiaWS.incluiRequest) As ZALRIVO.MidiaWS.incluiResponse1 Implements ZALRIVO.MidiaWS.MidiaRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 through inclui and returns the midiaED from the reply's return element.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALRIVO.MidiaWS.midiaED) As ZALRIVO.MidiaWS.midiaED
            Dim inValue As ZALRIVO.MidiaWS.incluiRequest = New ZALRIVO.MidiaWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.incluiResponse1 = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, the interface method here keeps the name lista and is
        ''' overloaded with the two-argument form. Passing a listaRequest selects this overload, and
        ''' passing a midiaED and a propriedadesLista selects the other.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.MidiaWS.listaRequest) As ZALRIVO.MidiaWS.listaResponse Implements ZALRIVO.MidiaWS.MidiaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sets both parts, arg0 first and arg1 second to match their Order values, then returns
        ''' the array of midiaED taken from the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALRIVO.MidiaWS.midiaED, ByVal arg1 As ZALRIVO.MidiaWS.propriedadesLista) As ZALRIVO.MidiaWS.midiaED()
            Dim inValue As ZALRIVO.MidiaWS.listaRequest = New ZALRIVO.MidiaWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Calling through the interface resolves to the message overload above rather than
            ' recursing into this method, because the argument is a listaRequest.
            Dim retVal As ZALRIVO.MidiaWS.listaResponse = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MidiaWS_MidiaRNImpl_listaPorAvaliacao(ByVal request As ZALRIVO.MidiaWS.listaPorAvaliacaoRequest) As ZALRIVO.MidiaWS.listaPorAvaliacaoResponse Implements ZALRIVO.MidiaWS.MidiaRNImpl.listaPorAvaliacao
            Return MyBase.Channel.listaPorAvaliacao(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a listaPorAvaliacaoRequest and returns the array from the reply's repeated
        ''' return elements.
        ''' </summary>
        Public Function listaPorAvaliacao(ByVal arg0 As ZALRIVO.MidiaWS.midiaED) As ZALRIVO.MidiaWS.midiaED()
            Dim inValue As ZALRIVO.MidiaWS.listaPorAvaliacaoRequest = New ZALRIVO.MidiaWS.listaPorAvaliacaoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.MidiaWS.listaPorAvaliacaoResponse = CType(Me,ZALRIVO.MidiaWS.MidiaRNImpl).listaPorAvaliacao(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
