' Three data classes describe the messages of a credential web service: an expedient cancellation,
' the reason for a cancellation, and a media item. XmlSerializer reads and writes them as elements
' in the service's XML namespace. Each class keeps private backing fields behind public
' properties, and every setter stores the value and then raises PropertyChanged, so bound views
' and listeners see each change. The Integer and Short values come paired with a Boolean
' "Specified" property, and the serializer reads that flag to decide whether the element is
' written at all. Nested objects such as sessionED and avaliacaoED are held by reference, and no
' class here checks, copies or validates them.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS

    ''' <summary>
    ''' Serializable allows runtime serialization of the private fields, DebuggerStepThrough makes
    ''' the debugger step over these accessors, DesignerCategory("code") opens the class in code
    ''' view rather than a designer, and XmlType puts the type in the service's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.service.example/")>  _
    Public Class cancelamentoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for dadosSessao; when it is Nothing, XmlSerializer leaves the element out,
        ''' because the element is not marked nullable.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private motivoCancelamentoExpedienteEDField As motivoCancExpedienteED

        Private nroIntCancExpedienteField As Integer

        ''' <summary>
        ''' Holds the flag that decides whether nroIntCancExpediente is sent; it stays False until a
        ''' caller or the deserializer sets it.
        ''' </summary>
        Private nroIntCancExpedienteFieldSpecified As Boolean

        Private nroIntExpedienteField As Integer

        Private nroIntExpedienteFieldSpecified As Boolean

        Private nroIntMotCancExpedienteField As Integer

        Private nroIntMotCancExpedienteFieldSpecified As Boolean

        ''' <summary>
        ''' The Order values fix the element sequence 0 to 5 on the wire, and XmlSerializer requires
        ''' every serialized member of the type to carry an Order once one does; Unqualified writes
        ''' the child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event is raised only after the field is stored, so a handler that reads the
                ' property gets the new value; it fires even when the new value equals the old
                ' one.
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
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' The cancellation reason can travel both as this nested object and as the bare
        ''' nroIntMotCancExpediente number below; no code here keeps the two in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property motivoCancelamentoExpedienteED() As motivoCancExpedienteED
            Get
                Return Me.motivoCancelamentoExpedienteEDField
            End Get
            Set
                Me.motivoCancelamentoExpedienteEDField = value
                ' Setting this object does not update nroIntMotCancExpediente or its Specified
                ' flag, and setting the number does not touch this object.
                Me.RaisePropertyChanged("motivoCancelamentoExpedienteED")
            End Set
        End Property

        ''' <summary>
        ''' An Integer cannot be Nothing, so omission is controlled by
        ''' nroIntCancExpedienteSpecified: with the flag False the element is dropped even if the
        ''' value is 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCancExpediente() As Integer
            Get
                Return Me.nroIntCancExpedienteField
            End Get
            Set
                ' Storing a value does not set the Specified flag; a caller that sets 0 and leaves
                ' the flag False sends no element, and the service sees the field as absent.
                Me.nroIntCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntCancExpediente")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own; XmlSerializer still reads
        ''' it by the name pattern on write, and sets it to True on read when the element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntCancExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' When a response has no nroIntExpediente element, the value stays 0 and
        ''' nroIntExpedienteSpecified stays False, which tells a missing value apart from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when nroIntMotCancExpedienteSpecified is True, in position 5, after
        ''' nroIntExpediente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The event has no handlers until one subscribes, and in that state raising it does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter. An exception in a
        ''' handler reaches the setter's caller after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries a cancellation reason on its own and also as the nested
    ''' motivoCancelamentoExpedienteED of a cancellation; the class has the same attributes and
    ''' change notification as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.service.example/")>  _
    Public Class motivoCancExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A reason object has its own session reference, and nothing ties it to the dadosSessao of
        ''' a cancellation that contains it.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nroIntMotCancExpedienteField As Integer

        Private nroIntMotCancExpedienteFieldSpecified As Boolean

        ''' <summary>
        ''' Element order starts again at 0 inside this type, since Order applies per type:
        ''' dadosSessao, descricao, then nroIntMotCancExpediente.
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
        ''' Sent only when nroIntMotCancExpedienteSpecified is True; for example, value 3 with the
        ''' flag True writes the element with text 3, and with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property

        ''' <summary>
        ''' On read the serializer sets this flag to True when the number element is present; a
        ''' caller building a request must set it by hand.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as the other classes: one event per setter call, with the
        ''' property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The names passed in are literal strings that must match the property names exactly, or
        ''' listeners that filter by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one media item and the records it belongs to, through several optional numeric
    ''' links and a nested avaliacaoED; the serialization attributes and notification pattern are
    ''' the same as above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.service.example/")>  _
    Public Class midiaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A null avaliacaoED is left out of the XML; the object is independent of nroIntAvaliacao,
        ''' and setting one leaves the other as it was.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED

        ''' <summary>
        ''' Held as a plain String; no code here converts, encodes or measures it, and nothing ties
        ''' its length to tamanho_midia.
        ''' </summary>
        Private blobMidiaWField As String

        Private caminhoArquivoField As String

        ''' <summary>
        ''' A Short, so a value outside -32768 to 32767 cannot be stored; converting a larger
        ''' Integer into it throws OverflowException.
        ''' </summary>
        Private codGddTipoMidiaField As Short

        Private codGddTipoMidiaFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedades

        Private dadosSessaoField As sessionED

        Private indRelatorioField As String

        Private nomeArquivoField As String

        Private nroIntAvaliacaoField As Integer

        Private nroIntAvaliacaoFieldSpecified As Boolean

        Private nroIntComplementacaoFiscField As Integer

        Private nroIntComplementacaoFiscFieldSpecified As Boolean

        Private nroIntExpedienteField As Integer

        Private nroIntExpedienteFieldSpecified As Boolean

        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        Private nroIntMidiaField As Integer

        Private nroIntMidiaFieldSpecified As Boolean

        Private tamanho_midiaField As Integer

        Private tamanho_midiaFieldSpecified As Boolean

        ''' <summary>
        ''' The 14 serialized elements run from Order 0 to 13 in the sequence the properties are
        ''' declared; any new serialized property must also get a unique Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                Return Me.avaliacaoEDField
            End Get
            Set
                Me.avaliacaoEDField = value
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property blobMidiaW() As String
            Get
                Return Me.blobMidiaWField
            End Get
            Set
                Me.blobMidiaWField = value
                Me.RaisePropertyChanged("blobMidiaW")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Written only when codGddTipoMidiaSpecified is True; a default of 0 with the flag False
        ''' sends no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTipoMidia() As Short
            Get
                Return Me.codGddTipoMidiaField
            End Get
            Set
                Me.codGddTipoMidiaField = value
                Me.RaisePropertyChanged("codGddTipoMidia")
            End Set
        End Property

        ''' <summary>
        ''' Flag for codGddTipoMidia; it is ignored as an element but consulted by the serializer on
        ''' write and set by it on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoMidiaSpecified() As Boolean
            Get
                Return Me.codGddTipoMidiaFieldSpecified
            End Get
            Set
                Me.codGddTipoMidiaFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoMidiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A nested controlePropriedades object, written in position 4 when not Nothing; this class
        ''' does not read or check its contents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' A free-form String; no value of it is checked or interpreted here, and Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indRelatorio() As String
            Get
                Return Me.indRelatorioField
            End Get
            Set
                Me.indRelatorioField = value
                Me.RaisePropertyChanged("indRelatorio")
            End Set
        End Property

        ''' <summary>
        ''' nomeArquivo and caminhoArquivo are separate strings, and neither is built from the other
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Sent only with nroIntAvaliacaoSpecified True, independently of whether the nested
        ''' avaliacaoED object is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each of the Integer links (nroIntComplementacaoFisc, nroIntExpediente,
        ''' nroIntFiscalizacao, nroIntMidia) can be sent alone, so a media item can carry any mix of
        ''' them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntComplementacaoFisc() As Integer
            Get
                Return Me.nroIntComplementacaoFiscField
            End Get
            Set
                Me.nroIntComplementacaoFiscField = value
                Me.RaisePropertyChanged("nroIntComplementacaoFisc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComplementacaoFiscSpecified() As Boolean
            Get
                Return Me.nroIntComplementacaoFiscFieldSpecified
            End Get
            Set
                Me.nroIntComplementacaoFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComplementacaoFiscSpecified")
            End Set
        End Property

        ''' <summary>
        ''' If a response has no such element, the value reads 0 with the flag False; check the flag
        ''' before treating 0 as a real expedient number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when nroIntMidiaSpecified is True; a new item built with just a value and no
        ''' flag reaches the service without this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntMidia() As Integer
            Get
                Return Me.nroIntMidiaField
            End Get
            Set
                Me.nroIntMidiaField = value
                Me.RaisePropertyChanged("nroIntMidia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMidiaSpecified() As Boolean
            Get
                Return Me.nroIntMidiaFieldSpecified
            End Get
            Set
                Me.nroIntMidiaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMidiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer size, sent only with its flag; for example, 1024 with tamanho_midiaSpecified
        ''' True writes the element with text 1024, while the same value with the flag False sends
        ''' nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tamanho_midia() As Integer
            Get
                Return Me.tamanho_midiaField
            End Get
            Set
                Me.tamanho_midiaField = value
                Me.RaisePropertyChanged("tamanho_midia")
            End Set
        End Property

        ''' <summary>
        ''' Last of the Specified flags; like the others it is excluded from the XML and raises
        ''' PropertyChanged under its own name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tamanho_midiaSpecified() As Boolean
            Get
                Return Me.tamanho_midiaFieldSpecified
            End Get
            Set
                Me.tamanho_midiaFieldSpecified = value
                Me.RaisePropertyChanged("tamanho_midiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Subscribers receive one notification per setter call across all 23 properties, including
        ''' the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event with this instance as sender; a handler that sets another property
        ''' inside it triggers a nested notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
