' Defines the XML shapes a WCF client uses to call a SOAP fiscal service. There are two
' XmlSerializer data types and a set of request and response message contracts, one pair per
' service operation. A caller fills a request contract, usually with a fiscalED in arg0 and
' sometimes a propriedadesLista in arg1. WCF writes that contract inside a wrapper element named
' after the operation, and reads the reply into the matching response contract's [return] member,
' or into an empty response class when the operation returns nothing. The data types raise
' PropertyChanged on every set, so bound views can follow edits.
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FiscalWS

    ''' <summary>
    ''' XmlSerializer reads and writes this data type under the service namespace. Its five XML
    ''' elements follow the Order values on the properties: dadosSessao, descricao,
    ''' descricaoObrigaDthFim, indObrigaDthFim, then nroIntMotAfastFiscal. Serializable lets runtime
    ''' formatters copy the private fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscal.caf.teltalix.com/")>  _
    Public Class motivoAfastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned. While it is Nothing, XmlSerializer writes no dadosSessao
        ''' element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private descricaoObrigaDthFimField As String

        ''' <summary>
        ''' Kept as text, not Boolean, so whatever string the service sends is stored as is. Nothing
        ''' here parses or validates it.
        ''' </summary>
        Private indObrigaDthFimField As String

        ''' <summary>
        ''' An Integer is 0 until set and cannot mark itself as absent;
        ''' nroIntMotAfastFiscalFieldSpecified below carries that information instead.
        ''' </summary>
        Private nroIntMotAfastFiscalField As Integer

        ''' <summary>
        ''' Presence flag for nroIntMotAfastFiscalField. It starts False.
        ''' </summary>
        Private nroIntMotAfastFiscalFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 makes this the first child element. Unqualified means the child has no namespace
        ''' prefix even though the type is in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised after the field is stored, so a handler that reads dadosSessao sees the
                ' new value. It fires on every set, even when the value does not change.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                ' The string passed here must match the property name exactly, because binding
                ' listeners match on it.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoObrigaDthFim() As String
            Get
                Return Me.descricaoObrigaDthFimField
            End Get
            Set
                Me.descricaoObrigaDthFimField = value
                Me.RaisePropertyChanged("descricaoObrigaDthFim")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places this element after descricaoObrigaDthFim and before nroIntMotAfastFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indObrigaDthFim() As String
            Get
                Return Me.indObrigaDthFimField
            End Get
            Set
                Me.indObrigaDthFimField = value
                Me.RaisePropertyChanged("indObrigaDthFim")
            End Set
        End Property

        ''' <summary>
        ''' By the name-plus-Specified convention, XmlSerializer writes this element only when
        ''' nroIntMotAfastFiscalSpecified is True. For example, nroIntMotAfastFiscal = 12 with the
        ''' flag still False sends no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                ' Storing a value here does not set nroIntMotAfastFiscalSpecified. Callers must
                ' set that flag themselves for the number to be sent.
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. The serializer still reads it to decide
        ''' whether to write nroIntMotAfastFiscal, and sets it True when that element is present
        ''' during deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The INotifyPropertyChanged event. Each property setter in this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class calls this after storing its value. RaiseEvent does nothing
        ''' when no handler is attached, so sets cost little without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XmlSerializer data type with the same two arguments as listaFiscaisNaoAfastadosRequest: a
    ''' fiscalED as arg0, then a propriedadesLista as arg1, in that element order. Unlike the
    ''' request, it holds them in properties with change notification, not public fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscal.caf.teltalix.com/")>  _
    Public Class listaFiscaisNaoAfastados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Both fields start as Nothing, and XmlSerializer writes no element for a field that is
        ''' Nothing.
        ''' </summary>
        Private arg0Field As fiscalED

        Private arg1Field As propriedadesLista

        ''' <summary>
        ''' Order 0 keeps arg0 ahead of arg1 in the XML, whichever property was assigned first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As fiscalED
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

        ''' <summary>
        ''' Same notification pattern as motivoAfastamentoFiscalED: one event, raised through
        ''' RaisePropertyChanged on every set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped message contract. WCF writes an altera element in the service namespace as the
    ''' message body and puts arg0 inside it. WrapperName, not the class name, sets that element
    ''' name, so renaming the class leaves the XML unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest

        ''' <summary>
        ''' MessageBodyMember Order 0 makes this the first child of the wrapper. The XmlElement form
        ''' of Unqualified writes arg0 without a namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        ''' <summary>
        ''' Lets callers, or the serializer, create an empty message and fill arg0 later. arg0 stays
        ''' Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns the argument to arg0 as is. Nothing checks it.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response contract with no body members. The alteraResponse wrapper carries no data, so a
    ''' completed call gives the caller nothing to read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Sends one fiscalED under a getEquipeED wrapper. Its answer is an equipeED in
    ''' getEquipeEDResponse1, not a fiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEquipeED", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getEquipeEDRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEquipeEDResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getEquipeEDResponse1

        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword. The XML element is
        ''' still named return, taken from the member name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipeED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills [return] directly. The parameter name also needs brackets because of the keyword.
        ''' </summary>
        Public Sub New(ByVal [return] As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Single-record lookup: one fiscalED goes out under a consulta wrapper, and consultaResponse1
    ''' brings one fiscalED back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1

        ''' <summary>
        ''' The result is a single fiscalED, not an array, so this operation yields at most one
        ''' record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Batch form of exclui. It sends an array of fiscalED in one message instead of one record per
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest

        ''' <summary>
        ''' Naming the array element makes each item its own arg0 element directly inside the
        ''' excluiLista wrapper, with no enclosing array element. A three-item array gives three
        ''' sibling arg0 elements; an empty array writes none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's array in arg0 as given. Items added to that array before the message
        ''' is sent go out with it.
        ''' </summary>
        Public Sub New(ByVal arg0() As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' No body members, so the excluiListaResponse wrapper carries no result and no per-item
    ''' status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Removes one record: a single fiscalED in arg0 under the exclui wrapper, answered by the
    ''' empty excluiResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' No body members, so the caller gets no data back from this operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Single-record insert request. Unlike exclui, its reply incluiResponse1 returns a fiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1

        ''' <summary>
        ''' The fiscalED that comes back in the incluiResponse wrapper. Read this object, not the
        ''' one that was sent, for anything the service filled in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Two-part body: arg0 at Order 0, then arg1 at Order 1. The fiscalED always comes before the
    ''' propriedadesLista inside the lista wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        ''' <summary>
        ''' Order 1 places this part after arg0. Swapping the two Order values reverses the element
        ''' order on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills both parts in one call, in the same order as the body members.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the single-record responses, this class name has no 1 suffix. Only WrapperName
    ''' affects the XML, so the name difference does not change the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse

        ''' <summary>
        ''' Items arrive as repeated return elements directly under listaResponse and are gathered
        ''' into this array. Its length equals the number of return elements received.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same two-part shape as listRequest, a fiscalED then a propriedadesLista, sent under the
    ''' listaFiscaisDisponiveis wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisDisponiveis", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisDisponiveisRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisDisponiveisResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisDisponiveisResponse

        ''' <summary>
        ''' Flat array: each fiscalED in the reply is a separate return element inside
        ''' listaFiscaisDisponiveisResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same arg0 and arg1 layout as listaRequest, under the listaFiscaisDisponiveisParaEquipe
    ''' wrapper. Only the wrapper name tells the two requests apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisDisponiveisParaEquipe", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisDisponiveisParaEquipeRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisDisponiveisParaEquipeResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisDisponiveisParaEquipeResponse

        ''' <summary>
        ''' Read the same way as the other list replies: one array entry per return element
        ''' received.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message-contract form of the listaFiscaisNaoAfastados data type above. It has the same two
    ''' parts in the same order, held as public fields inside a wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisNaoAfastados", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisNaoAfastadosRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscaisNaoAfastadosResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscaisNaoAfastadosResponse

        ''' <summary>
        ''' Array result: every fiscalED returned is its own return element under
        ''' listaFiscaisNaoAfastadosResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Single-record availability query: one fiscalED goes out under consultaFiscalDisponivel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFiscalDisponivel", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaFiscalDisponivelRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As fiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFiscalDisponivelResponse", WrapperNamespace:="http://fiscal.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaFiscalDisponivelResponse1

        ''' <summary>
        ''' One fiscalED comes back, not an array, unlike the listaFiscaisDisponiveis reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscal.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills [return] directly, the same way as the other single-result responses.
        ''' </summary>
        Public Sub New(ByVal [return] As fiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

End Namespace
