' Two data classes carry values to and from an XML web service: subCriterioFiscED and
' tipoProcessoCriterioED. XmlSerializer reads and writes their public properties as child
' elements, in the sequence set by each Order value. Every value-type element has a companion
' Boolean "Specified" property that decides whether the element is written at all. Every setter
' stores its value and then raises PropertyChanged, so bound views or other listeners see each
' change, including changes made by the serializer while it fills an instance during
' deserialization.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' XmlType places this type in the service's XML namespace. Its child elements are written
    ''' Unqualified, so they carry no namespace prefix of their own. DebuggerStepThrough makes the
    ''' debugger step over these trivial members, and DesignerCategory "code" makes the IDE open the
    ''' class as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class subCriterioFiscED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields such as this one and descriptionField have no Specified
        ''' companion: a Nothing value is simply left out of the XML because no IsNullable is set,
        ''' and a missing element leaves the field as Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntCriterioField As Integer
        
        ''' <summary>
        ''' Each xxxFieldSpecified flag pairs with the field above it. An Integer cannot be Nothing,
        ''' so this flag is the only way to tell "sent as 0" from "not sent"; both start False, so a
        ''' new instance writes none of these value elements.
        ''' </summary>
        Private nroIntCriterioFieldSpecified As Boolean
        
        Private nroIntCriterioFixoField As Integer
        
        Private nroIntCriterioFixoFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        Private possuiAssociacaoField As Boolean
        
        Private possuiAssociacaoFieldSpecified As Boolean
        
        Private possuiAssociacaoAtivaField As Boolean
        
        Private possuiAssociacaoAtivaFieldSpecified As Boolean
        
        Private possuiAvaliacaoField As Boolean
        
        Private possuiAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127 and maps to the XML schema's byte type, so a reply carrying
        ''' a value outside that range fails to deserialize rather than being truncated.
        ''' </summary>
        Private tipoAssociacaoField As SByte
        
        Private tipoAssociacaoFieldSpecified As Boolean
        
        Private tipoProcessoField As Integer
        
        Private tipoProcessoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 10 fix the element sequence this class expects and emits. Inserting a
        ''' new property means renumbering the ones after it, or the XML no longer matches the
        ''' service schema's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event fires after the field is updated, so a handler that reads the property
                ' sees the new value. There is no equality check, so assigning the same session
                ' twice raises two events.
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
        ''' Setting this property does not touch nroIntCriterioSpecified. For example, assigning 5
        ''' while the flag stays False sends no nroIntCriterio element at all; the caller must also
        ''' set the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCriterio() As Integer
            Get
                Return Me.nroIntCriterioField
            End Get
            Set
                Me.nroIntCriterioField = value
                Me.RaisePropertyChanged("nroIntCriterio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still recognises the
        ''' xxxSpecified naming convention: it reads the flag before writing nroIntCriterio and sets
        ''' it to True when that element is present in incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFieldSpecified
            End Get
            Set
                ' Raising a separate notification for the flag lets a listener react when a value
                ' becomes present or absent, independently of the value's own change event.
                Me.nroIntCriterioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-plus-flag pattern: nroIntCriterioFixo is written only while
        ''' nroIntCriterioFixoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCriterioFixo() As Integer
            Get
                Return Me.nroIntCriterioFixoField
            End Get
            Set
                Me.nroIntCriterioFixoField = value
                Me.RaisePropertyChanged("nroIntCriterioFixo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioFixoSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFixoFieldSpecified
            End Get
            Set
                Me.nroIntCriterioFixoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioFixoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading &lt;nroIntSubCriterioFisc&gt;0&lt;/nroIntSubCriterioFisc&gt; yields 0 with
        ''' nroIntSubCriterioFiscSpecified True, while an absent element also yields 0 but with the
        ''' flag False. Code that tests for "no value" should check the flag, not the number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntSubCriterioFisc() As Integer
            Get
                Return Me.nroIntSubCriterioFiscField
            End Get
            Set
                Me.nroIntSubCriterioFiscField = value
                Me.RaisePropertyChanged("nroIntSubCriterioFisc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCriterioFiscSpecified() As Boolean
            Get
                Return Me.nroIntSubCriterioFiscFieldSpecified
            End Get
            Set
                Me.nroIntSubCriterioFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean defaults to False, so without possuiAssociacaoSpecified an unsent element and
        ''' an explicit false would look the same to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property possuiAssociacao() As Boolean
            Get
                Return Me.possuiAssociacaoField
            End Get
            Set
                Me.possuiAssociacaoField = value
                Me.RaisePropertyChanged("possuiAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with possuiAssociacaoAtivaSpecified at Order 6; the two associacao flags are
        ''' independent, and nothing here keeps them consistent with each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property possuiAssociacaoAtiva() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaField
            End Get
            Set
                Me.possuiAssociacaoAtivaField = value
                Me.RaisePropertyChanged("possuiAssociacaoAtiva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoAtivaSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoAtivaFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoAtivaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' possuiAvaliacao follows the same rule: its element is written only while
        ''' possuiAvaliacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property possuiAvaliacao() As Boolean
            Get
                Return Me.possuiAvaliacaoField
            End Get
            Set
                Me.possuiAvaliacaoField = value
                Me.RaisePropertyChanged("possuiAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAvaliacaoSpecified() As Boolean
            Get
                Return Me.possuiAvaliacaoFieldSpecified
            End Get
            Set
                Me.possuiAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Carries the SByte range limit described at the field; the getter returns the stored
        ''' value unchanged, with no validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoAssociacao() As SByte
            Get
                Return Me.tipoAssociacaoField
            End Get
            Set
                Me.tipoAssociacaoField = value
                Me.RaisePropertyChanged("tipoAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoAssociacaoSpecified() As Boolean
            Get
                Return Me.tipoAssociacaoFieldSpecified
            End Get
            Set
                Me.tipoAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoAssociacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoProcesso is an Integer here, whereas tipoProcessoCriterioED holds a tipoProcessoED
        ''' object under a similar name, so the two classes do not share this element's shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoProcesso() As Integer
            Get
                Return Me.tipoProcessoField
            End Get
            Set
                Me.tipoProcessoField = value
                Me.RaisePropertyChanged("tipoProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoSpecified() As Boolean
            Get
                Return Me.tipoProcessoFieldSpecified
            End Get
            Set
                Me.tipoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is the last element in this class's sequence; any new element would take
        ''' Order 11 or later.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' The event is declared explicitly so that the class satisfies INotifyPropertyChanged;
        ''' every setter in the class routes through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications for its own properties. The name passed
        ''' is a plain string and is not checked against real property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so setters work without
            ' listeners. Handlers run synchronously on the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same namespace, attributes and notification scheme as subCriterioFiscED. Here three
    ''' of the eight elements (ajuda, dadosSessao and tpSituacao) come before or among the nested
    ''' object elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class tipoProcessoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ajuda is a String with Order 0, so it comes first here, unlike the first class, where
        ''' dadosSessao leads the sequence.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' The session object is a separate element in each class; the two instances do not share
        ''' it unless a caller assigns the same object to both.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested objects such as this one and veiCriterioFiscalizacaoEDField are serialized as
        ''' child elements with their own content. Being references, they need no Specified flag,
        ''' and Nothing omits them.
        ''' </summary>
        Private tipoProcessoEDField As tipoProcessoED
        
        ''' <summary>
        ''' tipoProcessoKvin83d is paired with tipoProcessoKvin83dFieldSpecified, following the same
        ''' value-plus-flag rule as the other Integer fields.
        ''' </summary>
        Private tipoProcessoKvin83dField As Integer
        
        Private tipoProcessoKvin83dFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        Private veiCriterioFiscalizacaoEDField As criterioFiscalizacaoVeiED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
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
        
        ''' <summary>
        ''' nroIntCritFiscVei is written only when nroIntCritFiscVeiSpecified is True, and it is
        ''' placed third in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
                Me.nroIntTpProcCritVeiField = value
                Me.RaisePropertyChanged("nroIntTpProcCritVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritVeiSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritVeiFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the held reference itself. Changing members of the nested object
        ''' afterwards raises this class's tipoProcessoED event only if the nested type raises its
        ''' own notifications.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoProcessoED() As tipoProcessoED
            Get
                Return Me.tipoProcessoEDField
            End Get
            Set
                Me.tipoProcessoEDField = value
                Me.RaisePropertyChanged("tipoProcessoED")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 5, this element follows tipoProcessoED. It is written only while
        ''' tipoProcessoKvin83dSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoProcessoKvin83d() As Integer
            Get
                Return Me.tipoProcessoKvin83dField
            End Get
            Set
                Me.tipoProcessoKvin83dField = value
                Me.RaisePropertyChanged("tipoProcessoKvin83d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoKvin83dSpecified() As Boolean
            Get
                Return Me.tipoProcessoKvin83dFieldSpecified
            End Get
            Set
                Me.tipoProcessoKvin83dFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoKvin83dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same SByte range applies here as for tpSituacao in the first class; its flag,
        ''' tpSituacaoSpecified, sits just below.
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
        ''' veiCriterioFiscalizacaoED is the last element, at Order 7. Assigning Nothing removes it
        ''' from the next serialized message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' It is declared separately from the first class's event, so handlers must subscribe to
        ''' each instance they want to observe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call, so each notification carries
            ' only the name passed by that setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
