' Defines three XML-serializable data classes whose properties map one-to-one to child elements of
' a web-service schema, so XmlSerializer can read and write them in a fixed element order.
' cancelamentoFiscalizacaoED nests a motivoCancelamentoFiscalizacaoED and a sessionED, and
' motivoCancelamentoFiscalizacaoED also holds a sessionED. Each property setter stores the value
' in its private backing field and then calls the class's own RaisePropertyChanged, so listeners
' see every assignment. Integer, Long and Date values come with a companion ...Specified flag that
' the serializer consults: the value is written only when its flag is True, and reading a document
' sets the flag when the element is present. Callers must set both the value and its flag for the
' element to appear.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Partial Public Class cancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long cannot be Nothing, so after construction this holds 0 and only the matching flag
        ''' below tells whether it was sent or received.
        ''' </summary>
        Private codUsuarioCancelamentoField As Long
        
        ''' <summary>
        ''' False on a new instance, so a fresh object omits the codUsuarioCancelamento element
        ''' until this is set True.
        ''' </summary>
        Private codUsuarioCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this one need no Specified flag: XmlSerializer leaves
        ''' out an element whose value is Nothing and leaves the field Nothing when the element is
        ''' absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
        
        Private nomeUsuarioCancelamentoField As String
        
        Private nroIntCancFiscalizField As Integer
        
        Private nroIntCancFiscalizFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 through 7 fix the sequence in which elements are written and expected on
        ''' read; once any member has an Order, XmlSerializer requires every serialized member of
        ''' the class to have one, so a new property needs its own number. Form Unqualified means
        ''' these child elements carry no namespace even though the type itself is namespaced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codUsuarioCancelamento() As Long
            Get
                Return Me.codUsuarioCancelamentoField
            End Get
            Set
                Me.codUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("codUsuarioCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer still finds it by the name
        ''' codUsuarioCancelamento plus Specified and uses it to decide whether to emit that
        ''' element.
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
        ''' The nested reason is written as a child element holding its own nroIntMotCancFiscaliz
        ''' and dadosSessao, separate from this class's members of the same names; nothing in these
        ''' setters copies values between them.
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
        ''' Worked example: assigning 15 here while nroIntCancFiscalizSpecified stays False writes
        ''' no element, so a receiver sees 0 with its flag False; setting both raises two separate
        ''' PropertyChanged notifications, one per property name.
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
        
        ''' <summary>
        ''' Same value-plus-flag rule as nroIntCancFiscaliz: nroIntFiscalizacaoSpecified must be
        ''' True for this number to reach the XML.
        ''' </summary>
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
        
        ''' <summary>
        ''' This number travels at the cancellation level; the nested
        ''' motivoCancelamentoFiscalizacaoED element carries its own copy, and the two are
        ''' serialized independently.
        ''' </summary>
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
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent;
        ''' AddHandler combines handlers into it, and it is Nothing while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by each setter after the field is updated, so a handler that reads the property
        ''' sees the new value. It fires on every assignment, including when the new value equals
        ''' the old one, and also while XmlSerializer fills the object through these setters during
        ''' deserialization.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that if another thread removes the
            ' last handler between the check and the call, the local still holds the old handler
            ' list and the call does not hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing beyond this check.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that made the assignment, before the
                ' setter returns; an exception thrown by a handler propagates out of the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Partial Public Class motivoCancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Elements of this reason type follow Order 0 to 3: dadosSessao, descricao,
        ''' nroIntMotCancFiscaliz, seqAtu, with the two flags excluded by XmlIgnore.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu behaves like the other integers: 0 after construction and written only when
        ''' seqAtuSpecified is True.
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
        ''' Setting this to False after reading a document drops the seqAtu element on the next
        ''' write even though seqAtu keeps its value.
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
        ''' Each of the three classes declares its own event and RaisePropertyChanged, since each
        ''' inherits directly from Object; a change to notification behaviour has to be repeated in
        ''' every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Partial Public Class controlePropriedades
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date members default to Date.MinValue and are written only with their Specified flag
        ''' set; XmlSerializer emits them as xs:dateTime, and the Kind of the Date decides whether a
        ''' time-zone offset is appended.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two string members have no Specified flag; a value of Nothing omits the element on
        ''' write.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Longs, so each travels with its own flag; setting ctrUsuInc
        ''' alone leaves ctrUsuIncSpecified False and no element is sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order runs 0 to 5 over the six value members, skipping the four flags, which XmlIgnore
        ''' removes from the element list.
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
        
        ''' <summary>
        ''' When a document lacks ctrDthAtu, this stays False and ctrDthAtu keeps Date.MinValue, so
        ''' callers should test the flag rather than compare the date.
        ''' </summary>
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
        
        ''' <summary>
        ''' Worked example: ctrUsuInc = 7 with ctrUsuIncSpecified = True writes the element last in
        ''' the sequence, after ctrUsuAtu, because its Order is 5.
        ''' </summary>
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy step as in the other two classes, for the same reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
