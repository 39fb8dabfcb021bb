' Data classes that XmlSerializer maps to and from XML elements in one service namespace:
' cancelamentoFiscalizacaoED, which nests a sessionED and a motivoCancelamentoFiscalizacaoED, the
' latter type itself, and controlePropriedades. Every property setter stores the value first and
' then raises PropertyChanged with that property's name, so bound UI or other listeners see each
' assignment. Each value-type member (Integer, Long, Date) is paired with an XmlIgnore'd Boolean
' ...Specified property. XmlSerializer writes the element only when that flag is True, and sets
' the flag to True when it reads the element. String and object members have no flag; a Nothing
' value is simply left out of the XML.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' XmlType puts this type in the service namespace, while the Unqualified form on each element
    ''' writes its children without a namespace prefix. The Order values 0 to 7 fix the child
    ''' sequence the schema expects, so reordering properties in source does not change the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class cancelamentoFiscalizacaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the element value; it is sent only while codUsuarioCancelamentoFieldSpecified is
        ''' True, so a default of 0 is never emitted by accident.
        ''' </summary>
        Private codUsuarioCancelamentoField As Long
        
        ''' <summary>
        ''' Starts False. Assigning codUsuarioCancelamento alone does not change it, so callers must
        ''' also set codUsuarioCancelamentoSpecified = True or the value is dropped on
        ''' serialization.
        ''' </summary>
        Private codUsuarioCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference member without a Specified pair: Nothing means no dadosSessao element is
        ''' written, and an absent element leaves it Nothing after reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' No code here links this nested object's nroIntMotCancFiscaliz to this class's own
        ''' nroIntMotCancFiscaliz field; both are serialized independently, so a caller that needs
        ''' them to agree must set both.
        ''' </summary>
        Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
        
        Private nomeUsuarioCancelamentoField As String
        
        Private nroIntCancFiscalizField As Integer
        
        Private nroIntCancFiscalizFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once one member carries Order, XmlSerializer requires every serialized member of the
        ''' class to carry one, or it throws InvalidOperationException when building the serializer;
        ''' a new property must get an Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codUsuarioCancelamento() As Long
            Get
                Return Me.codUsuarioCancelamentoField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads the
                ' property back gets the new value. The event fires even when the value is
                ' unchanged.
                Me.codUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("codUsuarioCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element; XmlSerializer still finds it by the
        ''' name pattern &lt;member&gt;Specified and uses it to decide whether to emit
        ''' codUsuarioCancelamento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuarioCancelamentoSpecified() As Boolean
            Get
                Return Me.codUsuarioCancelamentoFieldSpecified
            End Get
            Set
                ' Setting only the flag sends whatever the value field holds: with
                ' codUsuarioCancelamento never assigned and this set to True, an element
                ' containing 0 is written.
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
        ''' Example: for a new object, nroIntCancFiscaliz is 0 and nroIntCancFiscalizSpecified is
        ''' False, so no element is written. After nroIntCancFiscaliz = 12 and
        ''' nroIntCancFiscalizSpecified = True, the element holds 12. Reading XML that lacks the
        ''' element leaves both at 0 and False.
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
        
        ''' <summary>
        ''' On reading, the flag tells a real 0 in the XML (flag True) apart from a missing
        ''' nroIntFiscalizacao element (flag False, value 0).
        ''' </summary>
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
        
        ''' <summary>
        ''' Governs only this class's nroIntMotCancFiscaliz element. The nested
        ''' motivoCancelamentoFiscalizacaoED has its own flag for its own copy of that element.
        ''' </summary>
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
        ''' Backing event for INotifyPropertyChanged. It is raised for the Specified flags as well
        ''' as the value properties, so a listener may receive two notifications for one logical
        ''' change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through here. VB's RaiseEvent does nothing when no handler is
        ''' attached, so objects created only for serialization need no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares its namespace and attribute pattern with cancelamentoFiscalizacaoED, so it can be
    ''' serialized either as a child element of that class or on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class motivoCancelamentoFiscalizacaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference member, omitted from the XML when Nothing, like the sessionED member of
        ''' cancelamentoFiscalizacaoED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Value is sent only while seqAtuFieldSpecified is True. Both start at 0 and False for a
        ''' new instance.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 in each class, because XmlSerializer applies Order among
        ''' the members of a single type only.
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
        ''' Integer element at position 3 after nroIntMotCancFiscaliz. It needs seqAtuSpecified =
        ''' True to appear in the output.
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
        
        ''' <summary>
        ''' Same pattern as in cancelamentoFiscalizacaoED: every setter calls this after storing its
        ''' field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same serialization pattern, used for Date, String and Long control members. Its four
    ''' value-type members each have a Specified flag, while the two String members do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class controlePropriedades
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. Its flag keeps that default out of the XML until
        ''' ctrDthAtuSpecified is set True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members carry no Specified flag: Nothing omits the element, while an empty string
        ''' still writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime string. Whatever Kind the assigned value
        ''' carries affects whether a time-zone offset appears in the output.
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
        
        ''' <summary>
        ''' Like ctrDthAtu, this Date element is written only while ctrDthIncSpecified is True.
        ''' </summary>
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
        ''' Long element at Order 4. It is emitted only when ctrUsuAtuSpecified is True, so an
        ''' assigned user value with a False flag never reaches the XML.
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
        ''' Last flag in the class. The rule is the same: set it to True alongside ctrUsuInc for the
        ''' element at Order 5 to be written.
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
        ''' Called by each setter after the field is stored, passing the property's own name as
        ''' text. Renaming a property without changing this string would make listeners hear the old
        ''' name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
