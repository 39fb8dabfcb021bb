' Defines the SOAP messages exchanged with one web service, with one request class and one
' response class per operation. A caller fills a request through its constructor or public fields
' and sends it. The matching response class receives the reply, and the caller reads its return
' field. Most operations carry historicoFiscalizacaoED values. The two credenciado lists use
' consultaHistoricoFiscED and historicoReincidenteED, and every operation whose request has two
' parts adds a propriedadesLista as the second part. consultaSimples is a plain XML type that
' reports changes to its single argument through INotifyPropertyChanged.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace HistoricoFiscalizacaoWS

    ''' <summary>
    ''' XmlSerializer maps this class to an XML type in the service namespace. Unlike the message
    ''' classes below, it holds its argument behind a property so that every assignment can notify
    ''' bound listeners. The Serializable attribute also allows runtime serialization of the
    ''' instance.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. Code outside the class reaches it only through the property, so
        ''' any external change raises PropertyChanged.
        ''' </summary>
        Private arg0Field As historicoFiscalizacaoED

        ''' <summary>
        ''' Order 0 fixes this element as the first child of the type. Unqualified form writes the
        ''' child element without the service namespace, so the receiving side must expect an
        ''' unqualified name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As historicoFiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads arg0 already
                ' sees the new value.
                Me.arg0Field = value
                ' The event fires on every assignment, including one that repeats the current
                ' value or sets Nothing. Listeners must tolerate redundant notifications.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Raised only from RaisePropertyChanged. The event carries the property name, here always
        ''' "arg0", so a listener can tell which member changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can raise the same notification for their own members.
        ''' In Visual Basic, RaiseEvent with no attached handlers does nothing, so no null check is
        ''' needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the instance itself, letting one handler serve several consultaSimples
            ' objects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' With IsWrapped set, the whole body goes inside one element named by WrapperName in the
    ''' service namespace, and each body member becomes a child of it. Renaming the class does not
    ''' change the wire format, but changing WrapperName or WrapperNamespace stops the service from
    ''' matching the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest

        ''' <summary>
        ''' The single body part. Order 0 places it first inside the wrapper, and the unqualified
        ''' form writes it as a plain arg0 element with no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        ''' <summary>
        ''' Parameterless constructor so that the serializer can create the instance before
        ''' assigning members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's reference as it is. The object itself goes into the message, so
        ''' changes made to it before sending are serialized.
        ''' </summary>
        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for altera. The class declares no body members, so no data from the reply's
    ''' wrapper element is kept. Receiving it only confirms that the call returned, and the wire
    ''' name comes from WrapperName rather than from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1

        ''' <summary>
        ''' The parameterless constructor is the only constructor, since there is nothing to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaSimples. It carries the same single-argument shape as the altera request
    ''' under a different wrapper name, which is what selects the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest

        ''' <summary>
        ''' Same rules as the other arg0 parts: first child and unqualified. Its type is
        ''' historicoFiscalizacaoED here, not the consultaSimples class above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consultaSimples. Its one body part is read back into a single record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1

        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword. The element name is still "return",
        ''' taken from the member name, and it is unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills the return part directly, which is useful when building a reply by hand.
        ''' </summary>
        Public Sub New(ByVal [return] As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consulta, with the same one-record body under the wrapper element named
    ''' "consulta".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consulta. The return part holds one record rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for getNroFiscalizacaoDistinct. The request side sends a record, while the reply
    ''' returns integers rather than records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNroFiscalizacaoDistinct", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getNroFiscalizacaoDistinctRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply class keeps the wrapper name without a numeric suffix, unlike the single-record
    ''' replies above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNroFiscalizacaoDistinctResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getNroFiscalizacaoDistinctResponse

        ''' <summary>
        ''' Declaring an array with an explicit XmlElement name writes each item as a sibling return
        ''' element directly inside the wrapper, with no container element. For example, a reply
        ''' holding return elements 4, 7 and 7 reads back as a three-item array {4, 7, 7}, keeping
        ''' order and duplicates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's array reference, so later writes to that array remain visible through
        ''' this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for inclui, with the single-record body shared by altera and consulta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for inclui. Unlike the altera reply, it carries a record back in its return part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for lista, the first of the two-part bodies. The wrapper holds arg0 and then arg1 in
    ''' that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        ''' <summary>
        ''' Order 1 places this part after arg0. Swapping the Order values reorders the children,
        ''' and a receiver that expects the fixed sequence would no longer match them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets both parts at once. Either argument may be Nothing here, because the constructor
        ''' does not check its inputs.
        ''' </summary>
        Public Sub New(ByVal arg0 As historicoFiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply for lista, where several records come back as repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse

        ''' <summary>
        ''' As with the integer reply, each array item becomes its own unqualified return element,
        ''' and their order in the reply is the order in the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaHistFiscalizacao. It has the same two-part shape as lista, and only the
    ''' wrapper name tells the two operations apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistFiscalizacao", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistFiscalizacaoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        ''' <summary>
        ''' The second part follows the record as in lista, and the same ordering rule applies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply for listaHistFiscalizacao, with repeated return elements read into a record array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistFiscalizacaoResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistFiscalizacaoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaPorNroIntFiscalizacao, with the single-record body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorNroIntFiscalizacao", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorNroIntFiscalizacaoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consultaPorNroIntFiscalizacao, returning one record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorNroIntFiscalizacaoResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorNroIntFiscalizacaoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns the record reference unchanged.
        ''' </summary>
        Public Sub New(ByVal [return] As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaPorTipoDestinoPendencia. It takes only one record, with no
    ''' propriedadesLista part, even though the reply is a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoDestinoPendencia", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTipoDestinoPendenciaRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for listaPorTipoDestinoPendencia, with an array of records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoDestinoPendenciaResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTipoDestinoPendenciaResponse

        ''' <summary>
        ''' Each returned record is its own return element inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaCargaHistoricoFiscalizacao. Like listaPorTipoDestinoPendencia, it sends one
    ''' record and no list properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCargaHistoricoFiscalizacao", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCargaHistoricoFiscalizacaoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for listaCargaHistoricoFiscalizacao, with an array of records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCargaHistoricoFiscalizacaoResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCargaHistoricoFiscalizacaoResponse

        ''' <summary>
        ''' Repeated return elements map one-to-one onto the array items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As historicoFiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaHistoricoCredenciado. The first part is a consultaHistoricoFiscED rather
    ''' than a historicoFiscalizacaoED, so callers must build that type instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoCredenciado", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoCredenciadoRequest

        ''' <summary>
        ''' The first part's element is still named arg0, and it is unqualified. Only its content
        ''' type differs from the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As consultaHistoricoFiscED

        ''' <summary>
        ''' The same propriedadesLista part as the other lists, placed second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As consultaHistoricoFiscED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply for listaHistoricoCredenciado. Its items are consultaHistoricoFiscED, matching the
    ''' request's first-part type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoCredenciadoResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoCredenciadoResponse

        ''' <summary>
        ''' Each returned consultaHistoricoFiscED becomes one return element, in array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As consultaHistoricoFiscED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As consultaHistoricoFiscED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaHistoricoReincidenteCredenciado. It uses historicoReincidenteED for both
    ''' the first part and the reply items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoReincidenteCredenciado", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoReincidenteCredenciadoRequest

        ''' <summary>
        ''' The first part, which is unqualified and ordered first, carries a
        ''' historicoReincidenteED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoReincidenteED

        ''' <summary>
        ''' Ordered after arg0, like every other propriedadesLista part in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoReincidenteED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply for listaHistoricoReincidenteCredenciado, with repeated return elements read into a
    ''' historicoReincidenteED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoReincidenteCredenciadoResponse", WrapperNamespace:="http://historicofiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoReincidenteCredenciadoResponse

        ''' <summary>
        ''' The explicit name "return" makes the items appear as siblings rather than inside a
        ''' container element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoReincidenteED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal [return]() As historicoReincidenteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

End Namespace
