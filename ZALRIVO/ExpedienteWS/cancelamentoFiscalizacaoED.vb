' Three XML-serializable data classes for a web service contract: a record of a cancellation, a
' nested record of the cancellation reason, and a set of inclusion and update audit fields.
' XmlSerializer reads and writes them through their public properties, in the element order given
' by each Order value. Each Integer, Long or Date property has a companion Boolean Specified
' property that decides whether its element is written at all. Every property setter stores the
' value and then raises PropertyChanged with the property's own name, so bound listeners see each
' assignment.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
''' <summary>
''' Maps to an XML type in the service namespace, while its child elements are written unqualified.
''' It carries a nested motivoCancelamentoFiscalizacaoED as well as its own nroIntMotCancFiscaliz,
''' and nothing here keeps those two values in step.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
Public Class cancelamentoFiscalizacaoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Long can't be Nothing, so on its own it can't signal absence. Whether it is sent depends
    ''' only on codUsuarioCancelamentoFieldSpecified.
    ''' </summary>
    Private codUsuarioCancelamentoField As Long
    
    Private codUsuarioCancelamentoFieldSpecified As Boolean
    
    Private dadosSessaoField As sessionED
    
    Private descricaoField As String
    
    Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
    
    Private nomeUsuarioCancelamentoField As String
    
    Private nroIntCancFiscalizField As Integer
    
    Private nroIntCancFiscalizFieldSpecified As Boolean
    
    Private nroIntFiscalizacaoField As Integer
    
    Private nroIntFiscalizacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored independently of motivoCancelamentoFiscalizacaoEDField.nroIntMotCancFiscaliz. Setting
    ''' one never updates the other, so a caller that fills both must keep them consistent.
    ''' </summary>
    Private nroIntMotCancFiscalizField As Integer
    
    Private nroIntMotCancFiscalizFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order fixes this element's position in the sequence, from 0 to 7 in this class.
    ''' XmlSerializer rejects a type where only some serialized members carry Order, so any new
    ''' member needs an Order as well. Unqualified Form writes the element without the namespace
    ''' prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codUsuarioCancelamento() As Long
        Get
            Return Me.codUsuarioCancelamentoField
        End Get
        Set
            ' Setters do not compare the old and new values. Assigning the same number again still
            ' raises PropertyChanged.
            Me.codUsuarioCancelamentoField = value
            Me.RaisePropertyChanged("codUsuarioCancelamento")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer treats a Boolean named after a
    ''' member plus "Specified" as that member's presence switch. For example, setting
    ''' codUsuarioCancelamento = 42 while this flag stays False sends no codUsuarioCancelamento
    ''' element. When the element is read back, the serializer sets the flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codUsuarioCancelamentoSpecified() As Boolean
        Get
            Return Me.codUsuarioCancelamentoFieldSpecified
        End Get
        Set
            Me.codUsuarioCancelamentoFieldSpecified = value
            Me.RaisePropertyChanged("codUsuarioCancelamentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Reference-typed members have no Specified flag. With the default non-nullable element
    ''' mapping, a value of Nothing is simply omitted from the output.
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
    ''' Written as a child element containing the members of motivoCancelamentoFiscalizacaoED, in
    ''' that type's own Order. A Nothing value drops the whole element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property motivoCancelamentoFiscalizacaoED() As motivoCancelamentoFiscalizacaoED
        Get
            Return Me.motivoCancelamentoFiscalizacaoEDField
        End Get
        Set
            Me.motivoCancelamentoFiscalizacaoEDField = value
            Me.RaisePropertyChanged("motivoCancelamentoFiscalizacaoED")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property nomeUsuarioCancelamento() As String
        Get
            Return Me.nomeUsuarioCancelamentoField
        End Get
        Set
            Me.nomeUsuarioCancelamentoField = value
            Me.RaisePropertyChanged("nomeUsuarioCancelamento")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other Integer members, this defaults to 0. A 0 is only sent when
    ''' nroIntCancFiscalizSpecified is True, which keeps an unset value apart from a real zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nroIntCancFiscaliz() As Integer
        Get
            Return Me.nroIntCancFiscalizField
        End Get
        Set
            Me.nroIntCancFiscalizField = value
            Me.RaisePropertyChanged("nroIntCancFiscaliz")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntCancFiscalizSpecified() As Boolean
        Get
            Return Me.nroIntCancFiscalizFieldSpecified
        End Get
        Set
            Me.nroIntCancFiscalizFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCancFiscalizSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property nroIntMotCancFiscaliz() As Integer
        Get
            Return Me.nroIntMotCancFiscalizField
        End Get
        Set
            Me.nroIntMotCancFiscalizField = value
            Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntMotCancFiscalizSpecified() As Boolean
        Get
            Return Me.nroIntMotCancFiscalizFieldSpecified
        End Get
        Set
            Me.nroIntMotCancFiscalizFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Required by INotifyPropertyChanged. Every setter in this class reaches it through
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so an object with no listeners can
        ' still be set and serialized. The name passed in is exactly the property's name,
        ' including the Specified variants, as data binding expects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A smaller type nested inside cancelamentoFiscalizacaoED, which can also be sent on its own. It
''' follows the same pattern: four ordered elements from 0 to 3, with Specified flags on the two
''' Integer members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
Public Class motivoCancelamentoFiscalizacaoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dadosSessaoField As sessionED
    
    Private descricaoField As String
    
    Private nroIntMotCancFiscalizField As Integer
    
    Private nroIntMotCancFiscalizFieldSpecified As Boolean
    
    ''' <summary>
    ''' seqAtu is sent only when seqAtuFieldSpecified is True. Without the flag, a default of 0
    ''' can't be told apart from an omitted value.
    ''' </summary>
    Private seqAtuField As Integer
    
    Private seqAtuFieldSpecified As Boolean
    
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
    ''' The description string is omitted when Nothing. An empty string is still written as an
    ''' element.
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
    Public Property nroIntMotCancFiscaliz() As Integer
        Get
            Return Me.nroIntMotCancFiscalizField
        End Get
        Set
            Me.nroIntMotCancFiscalizField = value
            Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntMotCancFiscalizSpecified() As Boolean
        Get
            Return Me.nroIntMotCancFiscalizFieldSpecified
        End Get
        Set
            Me.nroIntMotCancFiscalizFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 3 places this after nroIntMotCancFiscaliz. Reordering the Order values changes the
    ''' element sequence on the wire.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The attributes appear in a different order than on the other two classes, which has no effect.
''' This type maps to the same XML namespace with the same unqualified child elements.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class controlePropriedades
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An unset Date holds Date.MinValue rather than Nothing. ctrDthAtuFieldSpecified must be True
    ''' for the timestamp to be written, and it is set to True when the element is read.
    ''' </summary>
    Private ctrDthAtuField As Date
    
    Private ctrDthAtuFieldSpecified As Boolean
    
    Private ctrDthIncField As Date
    
    Private ctrDthIncFieldSpecified As Boolean
    
    ''' <summary>
    ''' The two IP-address strings have no Specified flag. They are sent whenever they are not
    ''' Nothing.
    ''' </summary>
    Private ctrNroIpAtuField As String
    
    Private ctrNroIpIncField As String
    
    Private ctrUsuAtuField As Long
    
    Private ctrUsuAtuFieldSpecified As Boolean
    
    Private ctrUsuIncField As Long
    
    Private ctrUsuIncFieldSpecified As Boolean
    
    ''' <summary>
    ''' Elements are written in this sequence: the two timestamps, then the two address strings,
    ''' then the two user codes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property ctrDthAtu() As Date
        Get
            Return Me.ctrDthAtuField
        End Get
        Set
            Me.ctrDthAtuField = value
            Me.RaisePropertyChanged("ctrDthAtu")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ctrDthAtuSpecified() As Boolean
        Get
            Return Me.ctrDthAtuFieldSpecified
        End Get
        Set
            Me.ctrDthAtuFieldSpecified = value
            Me.RaisePropertyChanged("ctrDthAtuSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property ctrDthInc() As Date
        Get
            Return Me.ctrDthIncField
        End Get
        Set
            Me.ctrDthIncField = value
            Me.RaisePropertyChanged("ctrDthInc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ctrDthIncSpecified() As Boolean
        Get
            Return Me.ctrDthIncFieldSpecified
        End Get
        Set
            Me.ctrDthIncFieldSpecified = value
            Me.RaisePropertyChanged("ctrDthIncSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property ctrNroIpAtu() As String
        Get
            Return Me.ctrNroIpAtuField
        End Get
        Set
            Me.ctrNroIpAtuField = value
            Me.RaisePropertyChanged("ctrNroIpAtu")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property ctrNroIpInc() As String
        Get
            Return Me.ctrNroIpIncField
        End Get
        Set
            Me.ctrNroIpIncField = value
            Me.RaisePropertyChanged("ctrNroIpInc")
        End Set
    End Property
    
    ''' <summary>
    ''' A Long like ctrUsuInc. The value only reaches the XML when the matching Specified property
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property ctrUsuAtu() As Long
        Get
            Return Me.ctrUsuAtuField
        End Get
        Set
            Me.ctrUsuAtuField = value
            Me.RaisePropertyChanged("ctrUsuAtu")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ctrUsuAtuSpecified() As Boolean
        Get
            Return Me.ctrUsuAtuFieldSpecified
        End Get
        Set
            Me.ctrUsuAtuFieldSpecified = value
            Me.RaisePropertyChanged("ctrUsuAtuSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property ctrUsuInc() As Long
        Get
            Return Me.ctrUsuIncField
        End Get
        Set
            Me.ctrUsuIncField = value
            Me.RaisePropertyChanged("ctrUsuInc")
        End Set
    End Property
    
    ''' <summary>
    ''' Both value and flag must be set for ctrUsuInc to be serialized. Setting only the value
    ''' raises PropertyChanged but leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ctrUsuIncSpecified() As Boolean
        Get
            Return Me.ctrUsuIncFieldSpecified
        End Get
        Set
            Me.ctrUsuIncFieldSpecified = value
            Me.RaisePropertyChanged("ctrUsuIncSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own properties through the
    ''' same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
