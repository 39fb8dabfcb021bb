' Defines the data classes that System.Xml.Serialization.XmlSerializer maps to and from elements
' of the dadoscredenciado XML namespace: a response that wraps one dadosCredenciadoED, a container
' that pairs an array of encaminhamentoED with a fiscalizacaoED, and the encaminhamentoED and
' obsEncaminhamentoED records themselves. Each class keeps its state in private fields behind
' properties, and each setter stores the value and then raises PropertyChanged with the property's
' name, so bound views see every assignment, including those the serializer makes while reading
' XML. Value-type elements have a companion Boolean xxxSpecified property that the serializer
' ignores as an element but uses to decide whether the element is written and to record whether it
' was read. The Order values fix the element sequence, so changing them changes the XML layout the
' service expects.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS

    ''' <summary>
    ''' Response wrapper whose single child element is named "return", taken from the member name.
    ''' The bracketed property name is needed only because Return is a Visual Basic keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class consultaDadosCredencPorFiscalizResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a reference type, so no Specified companion exists: the element is left out when
        ''' this is Nothing and left Nothing when the element is absent.
        ''' </summary>
        Private returnField As dadosCredenciadoED

        ''' <summary>
        ''' Unqualified form writes the child element without the type's namespace. Because one
        ''' member uses Order, XmlSerializer requires every serialized member of the class to carry
        ''' an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As dadosCredenciadoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Raised by RaisePropertyChanged after each setter stores its value; sender is this
        ''' instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise the same event. RaiseEvent does nothing when no
        ''' handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs the list of encaminhamentoED items with one fiscalizacaoED, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class fiscEncerradaEncam
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Serialized as repeated encaminhamentos elements with no wrapping element around them; an
        ''' array of length zero and Nothing both write no elements.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED

        Private fiscalizacaoEDField As fiscalizacaoED

        ''' <summary>
        ''' IsNullable makes a Nothing entry inside the array appear as an element marked xsi:nil
        ''' rather than being skipped, so positions in the array are kept on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                Return Me.encaminhamentosField
            End Get
            Set
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property

        ''' <summary>
        ''' Written after all encaminhamentos elements because of Order 1; the property shares its
        ''' type's name, which the serializer uses as the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fiscalizacaoED() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoEDField
            End Get
            Set
                Me.fiscalizacaoEDField = value
                Me.RaisePropertyChanged("fiscalizacaoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record of seven ordered elements. Five of them are value types that each carry a Specified
    ''' flag, and the two object-valued ones are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class encaminhamentoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short limits the value to -32768..32767; an element outside that range makes
        ''' deserialization fail.
        ''' </summary>
        Private codGddTipoEncaminhamentoField As Short

        ''' <summary>
        ''' Backs codGddTipoEncaminhamentoSpecified; starts False, so a freshly created instance
        ''' writes no codGddTipoEncaminhamento element.
        ''' </summary>
        Private codGddTipoEncaminhamentoFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private nroIntEncaminhamentoField As Integer

        Private nroIntEncaminhamentoFieldSpecified As Boolean

        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        Private nroIntObsEncaminhamentoField As Integer

        Private nroIntObsEncaminhamentoFieldSpecified As Boolean

        Private obsEncaminhamentoEDField As obsEncaminhamentoED

        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Setting this alone does not emit the element: for example, assigning 5 while
        ''' codGddTipoEncaminhamentoSpecified stays False produces XML without it, and reading XML
        ''' that lacks it leaves 0 here with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoEncaminhamento() As Short
            Get
                Return Me.codGddTipoEncaminhamentoField
            End Get
            Set
                Me.codGddTipoEncaminhamentoField = value
                Me.RaisePropertyChanged("codGddTipoEncaminhamento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; the serializer reads it to choose whether to
        ''' write codGddTipoEncaminhamento and sets it True when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoEncaminhamentoSpecified() As Boolean
            Get
                Return Me.codGddTipoEncaminhamentoFieldSpecified
            End Get
            Set
                Me.codGddTipoEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoEncaminhamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element 1 of the sequence, between codGddTipoEncaminhamento and nroIntEncaminhamento.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Integer value whose presence in the XML is controlled by nroIntEncaminhamentoSpecified,
        ''' set below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEncaminhamento() As Integer
            Get
                Return Me.nroIntEncaminhamentoField
            End Get
            Set
                Me.nroIntEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntEncaminhamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncaminhamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Specified rule applies: a value of 0 here is written only if
        ''' nroIntFiscalizacaoSpecified is True, which is how 0 is told apart from an absent
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Carries the same number as obsEncaminhamentoED.nroIntObsEncaminhamento can; the two are
        ''' stored separately and nothing here keeps them equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested object written as element 5; when Nothing the element is omitted entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obsEncaminhamentoED() As obsEncaminhamentoED
            Get
                Return Me.obsEncaminhamentoEDField
            End Get
            Set
                Me.obsEncaminhamentoEDField = value
                Me.RaisePropertyChanged("obsEncaminhamentoED")
            End Set
        End Property

        ''' <summary>
        ''' SByte limits the value to -128..127, so an element outside that range fails to
        ''' deserialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        ''' <summary>
        ''' Last flag of the class; a caller that fills tpSituacao must also set this True for the
        ''' value to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Every setter of this class, including the Specified flags, raises this event, so
        ''' toggling a flag is also reported.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record of five ordered elements; three value-type elements carry Specified flags and the two
    ''' reference-typed ones are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class obsEncaminhamentoED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String element written only when not Nothing; an empty string still produces an empty
        ''' element.
        ''' </summary>
        Private descricaoField As String

        Private nroIntObsEncaminhamentoField As Integer

        Private nroIntObsEncaminhamentoFieldSpecified As Boolean

        Private seqAtuField As Integer

        Private seqAtuFieldSpecified As Boolean

        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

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

        ''' <summary>
        ''' Element 1, after dadosSessao; with no IsNullable setting a Nothing value leaves the
        ''' element out instead of writing xsi:nil.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element 3 whose output depends on seqAtuSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property

        ''' <summary>
        ''' The serializer sets this True when a seqAtu element is read; callers building a request
        ''' set it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same SByte range and Specified rule as encaminhamentoED.tpSituacao, but stored
        ''' independently on this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised after each setter of this class stores its value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged for the named property; sender is this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
