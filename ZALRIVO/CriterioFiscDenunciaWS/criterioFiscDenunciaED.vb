' Holds one criterioFiscDenunciaED record as it is exchanged with the criteriofiscdenuncia service
' over XML, and reports changes to listeners. Each public property wraps a private backing field:
' its setter writes the field and then raises PropertyChanged with the property's own name. The
' value-type members codGddTipoAvaliacao, nroIntCritFiscDenuncia, temAvaliacao and tpSituacao each
' pair with an XmlIgnore'd Specified flag. XmlSerializer checks that flag to decide whether to
' write the element, and sets it when it reads one. The value setters never touch their flags, so
' callers must set both.
Namespace CriterioFiscDenunciaWS

    ''' <summary>
    ''' The Order values 0 to 9 on the properties fix the element sequence XmlSerializer writes and
    ''' expects. The element type lives in the criteriofiscdenuncia namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://criteriofiscdenuncia.caf.example/")> _
    Public Class criterioFiscDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private ajudaField As String

        ''' <summary>
        ''' Backing field for codGddTipoAvaliacao. A Short cannot be Nothing, so whether the element
        ''' is present is tracked separately in the field below.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short

        ''' <summary>
        ''' True when codGddTipoAvaliacao should be written, or was present in the XML that was
        ''' read.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indHomologacaoCafField As String

        Private indRelatorioFiscalizacaoField As String

        Private nroIntCritFiscDenunciaField As Integer

        Private nroIntCritFiscDenunciaFieldSpecified As Boolean

        Private temAvaliacaoField As Boolean

        Private temAvaliacaoFieldSpecified As Boolean

        Private tipoDestinoCritDenunciaEDField() As tipoDestinoCritDenunciaED

        ''' <summary>
        ''' An SByte holds only values from -128 to 127.
        ''' </summary>
        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set(ByVal value As String)
                Me.ajudaField = value
                ' The event is raised after the field is written, so a handler that reads ajuda
                ' sees the new value.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' For example, setting codGddTipoAvaliacao to 3 while codGddTipoAvaliacaoSpecified stays
        ''' False sends no element at all. Reading a message that lacks the element leaves 0 here
        ''' with the flag False, which is how an absent value is told apart from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer pairs it with
        ''' codGddTipoAvaliacao only because its name is that member name plus Specified, so
        ''' renaming either member breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set(ByVal value As String)
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property indRelatorioFiscalizacao() As String
            Get
                Return Me.indRelatorioFiscalizacaoField
            End Get
            Set(ByVal value As String)
                Me.indRelatorioFiscalizacaoField = value
                Me.RaisePropertyChanged("indRelatorioFiscalizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True, along with nroIntCritFiscDenuncia, for that number to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property

        ''' <summary>
        ''' Without this flag, a temAvaliacao of False cannot be told apart from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Items are written as repeated tipoDestinoCritDenunciaED elements with no enclosing
        ''' element. IsNullable makes a Nothing item appear as a nil element instead of being
        ''' dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritDenunciaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)> _
        Public Property tipoDestinoCritDenunciaED() As tipoDestinoCritDenunciaED()
            Get
                Return Me.tipoDestinoCritDenunciaEDField
            End Get
            Set(ByVal value As tipoDestinoCritDenunciaED())
                Me.tipoDestinoCritDenunciaEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritDenunciaED")
            End Set
        End Property

        ''' <summary>
        ''' An incoming tpSituacao outside the SByte range fails to deserialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Listeners subscribe here to learn which property changed, through the name in the event
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Fires on every assignment, even when the new value equals the old one. If nobody is
        ''' subscribed, RaiseEvent does nothing. Listeners match on the exact name string, so each
        ''' setter's literal must equal its property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
