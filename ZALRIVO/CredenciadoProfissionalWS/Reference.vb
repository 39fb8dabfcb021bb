' Defines two data classes that XmlSerializer turns into XML and back when this program talks to a
' web service; both use the XML namespace given on each class. An encaminhamentoED holds an
' obsEncaminhamentoED as a child element, and both hold a dadosSessao element of type sessionED.
' The serializer writes and reads the public properties in their Order sequence. Each number
' property has a paired Specified flag that decides whether its element appears at all. Every
' setter raises PropertyChanged, so listeners see each assignment.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' The XmlType namespace is applied to this type's XML, and its child elements follow the Order
    ''' values below. Renaming a property changes the element name the service sees unless an
    ''' ElementName is added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class encaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-typed fields like this one can't be Nothing, so a separate Specified field records
        ''' whether the value should be sent.
        ''' </summary>
        Private codGddTipoEncaminhamentoField As Short
        
        ''' <summary>
        ''' Defaults to False, so a new instance leaves this element out even after
        ''' codGddTipoEncaminhamento is given a value.
        ''' </summary>
        Private codGddTipoEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference-typed element with no Specified flag; leaving it as Nothing is what omits it
        ''' from the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntEncaminhamentoField As Integer
        
        Private nroIntEncaminhamentoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        Private obsEncaminhamentoEDField As obsEncaminhamentoED
        
        ''' <summary>
        ''' SByte limits the value to -128 through 127, so reading a larger number from the XML
        ''' fails.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unqualified form writes the child element without a namespace. Order 0 puts it first
        ''' among this class's elements. Once any member has an Order, every serialized member needs
        ''' one, so a new property must get the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoEncaminhamento() As Short
            Get
                Return Me.codGddTipoEncaminhamentoField
            End Get
            Set
                ' Assigning the value does not set codGddTipoEncaminhamentoSpecified. A caller
                ' that sets this to 5 and leaves the flag False sends no element at all.
                Me.codGddTipoEncaminhamentoField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("codGddTipoEncaminhamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. When reading, the serializer sets it
        ''' True only if the matching element was present. This lets a caller tell an absent element
        ''' from an explicit 0.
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
        ''' Order 1 places the dadosSessao element second, after codGddTipoEncaminhamento when that
        ''' is specified.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEncaminhamento() As Integer
            Get
                Return Me.nroIntEncaminhamentoField
            End Get
            Set
                ' For example, setting 42 here and nroIntEncaminhamentoSpecified to True writes a
                ' nroIntEncaminhamento element containing 42. With the flag False, nothing is
                ' written.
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
        ''' Same value-and-flag pattern as nroIntEncaminhamento, at position 3.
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
        ''' Sits beside the nested obsEncaminhamentoED element, which carries its own
        ''' nroIntObsEncaminhamento. The class does not keep the two values in step.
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
        ''' The nested object is written as a whole child element when it is not Nothing, using the
        ''' mapping of the class below.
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
        ''' Pairs with tpSituacao; an unset flag means the situation value is neither sent nor known
        ''' to have been received.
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
        ''' Implements INotifyPropertyChanged so data binding can track edits made through the
        ''' setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here, passing its own property name as a
        ''' literal string. A renamed property must also have its string updated, or listeners will
        ''' see the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handlers attached, RaiseEvent does nothing, so the setters still work when
            ' nothing listens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized under the same namespace as encaminhamentoED, both as its child element and as a
    ''' type on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class obsEncaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings need no Specified flag; Nothing omits the element, while an empty string writes
        ''' an empty element.
        ''' </summary>
        Private descricaoField As String
        
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Integer with a paired flag. It is only written when seqAtuSpecified is True.
        ''' </summary>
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
                ' Notification follows the assignment, so a handler reading dadosSessao already
                ' sees the new value.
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
                ' As in the other setters, there is no validation or trimming; the string is sent
                ' exactly as assigned.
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
        ''' Order 3 comes after descricao and nroIntObsEncaminhamento. Reordering these numbers
        ''' changes the element sequence the service expects.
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
        ''' Same SByte range and Specified pairing as tpSituacao on encaminhamentoED.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper and event, because neither inherits from the
        ''' other.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
