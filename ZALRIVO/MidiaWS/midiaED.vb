Namespace MidiaWS
    ''' <summary>
    ''' Child elements use Form Unqualified, so they carry no namespace even though this type is
    ''' bound to its XmlType namespace. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") opens the class in the code editor instead of a
    ''' designer.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.8009"), _
     DebuggerStepThrough(), _
     System.Xml.Serialization.XmlType(Namespace:="http://midia.caf.teltalix.com/"), _
     Serializable(), _
     ComponentModel.DesignerCategory("code")> _
    Public Class midiaED
        Inherits Object
        Implements ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Members of reference type have no Specified flag, and a Nothing value is left out of the
        ''' XML.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        ''' <summary>
        ''' The three String members use only the reference-type rule. An empty string is still
        ''' written as an empty element; only Nothing drops the element.
        ''' </summary>
        Private blobMidiaWField As String
        Private caminhoArquivoField As String
        ''' <summary>
        ''' Short holds -32768 to 32767, so reading an element whose number falls outside that range
        ''' fails instead of being cut down to fit.
        ''' </summary>
        Private codGddTipoMidiaField As Short
        Private codGddTipoMidiaFieldSpecified As Boolean
        Private controlePropriedadesField As controlePropriedades
        Private dadosSessaoField As sessionED
        Private indRelatorioField As String
        Private nomeArquivoField As String
        Private nroIntAvaliacaoField As Integer
        ''' <summary>
        ''' The integer members follow the same pattern, and every flag starts False. A new instance
        ''' therefore sends none of those numbers until each matching Specified property is set to
        ''' True.
        ''' </summary>
        Private nroIntAvaliacaoFieldSpecified As Boolean
        Private nroIntComplementacaoFiscField As Integer
        Private nroIntComplementacaoFiscFieldSpecified As Boolean
        Private nroIntExpedienteField As Integer
        Private nroIntExpedienteFieldSpecified As Boolean
        Private nroIntFiscalizacaoField As Integer
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        Private nroIntMidiaField As Integer
        Private nroIntMidiaFieldSpecified As Boolean
        ''' <summary>
        ''' Like the other Integer members, this field cannot hold values above 2,147,483,647, and
        ''' it starts at 0 with its flag False.
        ''' </summary>
        Private tamanho_midiaField As Integer
        Private tamanho_midiaFieldSpecified As Boolean

        ''' <summary>
        ''' Every serialized member carries an Order from 0 to 13, which fixes the element sequence
        ''' in the XML. Once any member has an Order, the XmlSerializer requires one on all
        ''' serialized members. A new property therefore needs the next number, or serialization
        ''' fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property avaliacaoED() As avaliacaoED
            Get
                ' The getter returns the stored object itself. Changes made later to that object's
                ' own members raise no PropertyChanged from this class; only assigning a new
                ' reference through the setter does.
                Return Me.avaliacaoEDField
            End Get
            Set(value As avaliacaoED)
                ' The setter does not compare with the old value, so assigning the same reference
                ' again still raises PropertyChanged.
                Me.avaliacaoEDField = value
                ' The name passed here has to match the property name exactly, or bound controls
                ' keep showing the old value.
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property blobMidiaW() As String
            Get
                Return Me.blobMidiaWField
            End Get
            Set(value As String)
                Me.blobMidiaWField = value
                Me.RaisePropertyChanged("blobMidiaW")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set(value As String)
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property

        ''' <summary>
        ''' When codGddTipoMidiaSpecified is False, the output goes straight from caminhoArquivo
        ''' (Order 2) to controlePropriedades (Order 4). The gap is harmless because Order only
        ''' ranks elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codGddTipoMidia() As Short
            Get
                Return Me.codGddTipoMidiaField
            End Get
            Set(value As Short)
                ' Assigning 7 here with the flag still False sends nothing. Only after
                ' codGddTipoMidiaSpecified = True does the output contain codGddTipoMidia with 7.
                Me.codGddTipoMidiaField = value
                Me.RaisePropertyChanged("codGddTipoMidia")
            End Set
        End Property

        ''' <summary>
        ''' Companion flag for codGddTipoMidia. The serializer writes the element only while this
        ''' flag is True, and it sets the flag to True when it reads the element. Assigning
        ''' codGddTipoMidia does not set the flag, so a value of 0 and an unsent value differ only
        ''' by this flag. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoMidiaSpecified() As Boolean
            Get
                ' The getter only reports the flag. It is never derived from the stored number, so
                ' a nonzero codGddTipoMidia with a False flag is still left out.
                Return Me.codGddTipoMidiaFieldSpecified
            End Get
            Set(value As Boolean)
                ' Changing the flag raises an event under its own name, not under codGddTipoMidia.
                ' A binding that watches only the value does not hear about the flag changing.
                Me.codGddTipoMidiaFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoMidiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its type, which Visual Basic allows. The element name
        ''' comes from the property name, because no ElementName is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedades)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' The element is written as dadosSessao, the property name, not as sessionED, the type
        ''' name. Renaming the property therefore renames the XML element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property indRelatorio() As String
            Get
                Return Me.indRelatorioField
            End Get
            Set(value As String)
                Me.indRelatorioField = value
                Me.RaisePropertyChanged("indRelatorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set(value As String)
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Traced example: setting nroIntAvaliacao = 5 and nroIntAvaliacaoSpecified = True writes
        ''' nroIntAvaliacao with 5 after nomeArquivo (Order 7) and before nroIntComplementacaoFisc
        ''' (Order 9). Without the flag, the 5 stays only in memory.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set(value As Integer)
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property

        ''' <summary>
        ''' Without XmlIgnore, the serializer would treat this flag as an ordinary element. That
        ''' element would also lack an Order, which the ordering rule above does not allow.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntComplementacaoFisc() As Integer
            Get
                Return Me.nroIntComplementacaoFiscField
            End Get
            Set(value As Integer)
                Me.nroIntComplementacaoFiscField = value
                Me.RaisePropertyChanged("nroIntComplementacaoFisc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntComplementacaoFiscSpecified() As Boolean
            Get
                Return Me.nroIntComplementacaoFiscFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntComplementacaoFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComplementacaoFiscSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set(value As Integer)
                ' When reading XML, the serializer assigns through these setters and sets each
                ' flag whose element it finds. Each assignment raises PropertyChanged, but an
                ' object that the serializer has just created has no handler attached yet.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set(value As Integer)
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroIntMidia() As Integer
            Get
                Return Me.nroIntMidiaField
            End Get
            Set(value As Integer)
                Me.nroIntMidiaField = value
                Me.RaisePropertyChanged("nroIntMidia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMidiaSpecified() As Boolean
            Get
                Return Me.nroIntMidiaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntMidiaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMidiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With Order 13, this is the last element written, and it appears only when
        ''' tamanho_midiaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property tamanho_midia() As Integer
            Get
                Return Me.tamanho_midiaField
            End Get
            Set(value As Integer)
                Me.tamanho_midiaField = value
                Me.RaisePropertyChanged("tamanho_midia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tamanho_midiaSpecified() As Boolean
            Get
                Return Me.tamanho_midiaFieldSpecified
            End Get
            Set(value As Boolean)
                ' Clearing this flag after tamanho_midia was read from XML keeps the number in
                ' memory but drops it from the next serialization.
                Me.tamanho_midiaFieldSpecified = value
                Me.RaisePropertyChanged("tamanho_midiaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in the class reaches listeners only through this event, and each passes its
        ''' own property name, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name is passed on without any check against real properties. Protected access lets a
        ''' derived class raise the event for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the thread that called the setter, so a setter called from a worker thread reaches
            ' bound controls on that same thread.
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
