' Five XML-serializable data classes hold criteria and destination-type rows that are exchanged as
' XML. criterioFiscCdvED and criterioFiscDenunciaED each carry an array of their matching
' destination-type class. Every public property writes a private backing field and then calls its
' class's RaisePropertyChanged, which fires PropertyChanged with that property's name so bound
' listeners can refresh. XmlSerializer writes the child elements unqualified, in each property's
' Order sequence. Each value-typed element has an XmlIgnore'd Boolean with a Specified suffix, and
' the element is written only when that flag is True, so callers must set the value and the flag
' together. With Option Strict Off, narrowing assignments such as an Integer into an SByte
' property compile and are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class crdTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value of the codGddTipoDestino element. A Short holds -32768 to 32767 and defaults to 0,
        ''' so on its own it cannot tell an absent element from one that was sent as 0.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' XmlSerializer sets this flag to True when it reads the codGddTipoDestino element. When
        ''' the flag is False the element is left out on writing: with codGddTipoDestino = 5 and
        ''' this flag False nothing is sent, and with the flag True the element carries 5.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao needs no Specified flag: Nothing leaves its element out of the XML, and any
        ''' other value is written as a nested element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer value of nroIntCritFiscCrd, written only when the presence flag below is True.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntCritFiscCrd. XML that contains the element sets it to True; XML
        ''' without the element leaves it False and the value at 0.
        ''' </summary>
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer value of nroIntTipoDestinoCritCrd, written as the last element of this type
        ''' (Order 3).
        ''' </summary>
        Private nroIntTipoDestinoCritCrdField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntTipoDestinoCritCrd. The value setter never touches it, so the
        ''' caller has to keep the two in step.
        ''' </summary>
        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers that read the
                ' property already see the new value. No comparison is made, so assigning the same
                ' value again still raises the event.
                Me.codGddTipoDestinoField = value
                ' The literal must match the property name exactly, because listeners filter on
                ' it. Renaming the property without changing this string breaks notification
                ' silently.
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                ' This flag is not written to the XML. XmlSerializer only consults it to decide
                ' whether codGddTipoDestino is emitted.
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                ' During deserialization XmlSerializer assigns True through this setter, so the
                ' event fires for the flag as well. On a freshly built object there are normally
                ' no subscribers yet, so that call does nothing.
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Changes made inside the assigned object raise no event from this class. Only
                ' assigning dadosSessao through this setter notifies listeners.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                ' Assigning nroIntCritFiscCrd does not set nroIntCritFiscCrdSpecified. Both must
                ' be assigned for the number to reach the XML.
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set
                ' Like the other value setters, this one leaves its Specified flag unchanged. A
                ' value of 0 is therefore still omitted unless the flag is True.
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. VB keeps the handler list in the hidden
        ''' PropertyChangedEvent field, which RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this method with its own property name. It is
        ''' Protected, so derived classes and other parts of this partial class can also notify for
        ''' their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local first, so a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Each subscribed handler is invoked in turn with this instance as sender. If one
                ' handler throws, the exception escapes through the property setter and the later
                ' handlers are not called, although the field already holds the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class criterioFiscCdvED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Free text of the ajuda element. Nothing omits the element, while an empty string is
        ''' written as an empty element.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' An SByte holds -128 to 127. For example, an Integer 130 assigned here compiles under
        ''' Option Strict Off but throws an OverflowException at run time when VB's default integer
        ''' checks are on.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        ''' <summary>
        ''' Presence flag for codGddNaturezaInfr. Without it the value is never serialized, even
        ''' when it is nonzero.
        ''' </summary>
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short value of codGddTipoAvaliacao, written only when its flag is set.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing drops the controlePropriedades element. Only this class and tipoDestinoCritCdvED
        ''' carry this member; the other three classes do not.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Text of descricao (Order 5), omitted from the XML when it is Nothing.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as a String, so whatever text arrives is stored unchanged. This class performs no
        ''' check on its content.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' Integer value of nroIntCritFiscCdv. An element with the same name and type also appears
        ''' in every tipoDestinoCritCdvED item, and nothing here makes the two agree.
        ''' </summary>
        Private nroIntCritFiscCdvField As Integer
        
        Private nroIntCritFiscCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' temAvaliacao has its own Specified flag, so three states can travel in the XML: element
        ''' absent, false, or true.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing array for the repeated tipoDestinoCritCdvED elements. It may be Nothing, empty,
        ''' or contain Nothing entries.
        ''' </summary>
        Private tipoDestinoCritCdvEDField() As tipoDestinoCritCdvED
        
        ''' <summary>
        ''' SByte value of tpSituacao, written last (Order 10) when its flag is set.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' Presence flag for tpSituacao. It is separate from the value, so tpSituacao = 0 with this
        ''' flag True is still sent.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntCritFiscCdv() As Integer
            Get
                Return Me.nroIntCritFiscCdvField
            End Get
            Set
                Me.nroIntCritFiscCdvField = value
                Me.RaisePropertyChanged("nroIntCritFiscCdv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCdvSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCdvFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCdvSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                ' Assigning False is sent only if temAvaliacaoSpecified is also True. Otherwise
                ' the element is dropped, and a reader sees it as absent, not as false.
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritCdvED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property tipoDestinoCritCdvED() As tipoDestinoCritCdvED()
            Get
                ' Because the XmlElement attribute names the element and the property is an array,
                ' items are written as sibling tipoDestinoCritCdvED elements with no wrapping
                ' element. IsNullable marks a Nothing item with xsi:nil, so a 3-item array whose
                ' middle entry is Nothing still produces 3 elements. A Nothing array writes none.
                Return Me.tipoDestinoCritCdvEDField
            End Get
            Set
                ' The caller's array reference is kept as given. Replacing an entry inside it
                ' later raises no event; only assigning a whole array here does.
                Me.tipoDestinoCritCdvEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritCdvED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' Change event for criterioFiscCdvED, raised by each of its setters, including the
        ''' Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Taking a local copy of the handler list keeps the Nothing check and the invocation
            ' consistent if subscribers change concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is built on every call, carrying only the name
                ' and not the old or new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tipoDestinoCritCdvED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codGddTipoDestino is the first element (Order 0). It has the same name and type as in
        ''' crdTipoDestinoCriterioED but belongs to a different XML type.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' Presence flag for codGddTipoDestino. It must be True for the Short to be written.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing omits controlePropriedades, which is this type's second element (Order 1).
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' dadosSessao is Order 2 here, so it sits at a different position than in
        ''' crdTipoDestinoCriterioED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' nroIntCritFiscCdv inside a destination row. Nothing in this class links it to the value
        ''' held by the enclosing criterioFiscCdvED.
        ''' </summary>
        Private nroIntCritFiscCdvField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntCritFiscCdv in this row type.
        ''' </summary>
        Private nroIntCritFiscCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntTpDestCritCdv is the last element of this type (Order 4).
        ''' </summary>
        Private nroIntTpDestCritCdvField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntTpDestCritCdv. It stays False until set by a caller or by
        ''' reading XML that contains the element.
        ''' </summary>
        Private nroIntTpDestCritCdvFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' Storing and then notifying follows the same order as every other setter.
                ' Listeners reading codGddTipoDestino during the event see the new Short.
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCritFiscCdv() As Integer
            Get
                Return Me.nroIntCritFiscCdvField
            End Get
            Set
                ' As with the other value setters, the Specified flag is left unchanged here.
                Me.nroIntCritFiscCdvField = value
                Me.RaisePropertyChanged("nroIntCritFiscCdv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCdvSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCdvFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCdvSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDestCritCdv() As Integer
            Get
                Return Me.nroIntTpDestCritCdvField
            End Get
            Set
                Me.nroIntTpDestCritCdvField = value
                Me.RaisePropertyChanged("nroIntTpDestCritCdv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDestCritCdvSpecified() As Boolean
            Get
                Return Me.nroIntTpDestCritCdvFieldSpecified
            End Get
            Set
                Me.nroIntTpDestCritCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDestCritCdvSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Change event for tipoDestinoCritCdvED. Items held in a parent array raise it
        ''' independently of the parent's own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards the Nothing check against a handler list that changes between
            ' the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class criterioFiscDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Free text of ajuda, Order 0, omitted when Nothing.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' codGddTipoAvaliacao is Order 1 here but Order 2 in criterioFiscCdvED. Element positions
        ''' differ between the two criterion types, so they cannot share one element layout.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao, omitted from the XML when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as plain text and stored unchanged, as in criterioFiscCdvED.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' indRelatorioFiscalizacao exists only in this criterion type. It is a String, so no set
        ''' of allowed values is enforced here.
        ''' </summary>
        Private indRelatorioFiscalizacaoField As String
        
        ''' <summary>
        ''' Integer value of nroIntCritFiscDenuncia. It is written only with its flag set, and each
        ''' tipoDestinoCritDenunciaED item has an element of the same name.
        ''' </summary>
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' temAvaliacao pairs with the flag below, so false and absent stay distinguishable.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing array for the repeated tipoDestinoCritDenunciaED elements. It may be Nothing,
        ''' empty, or hold Nothing entries.
        ''' </summary>
        Private tipoDestinoCritDenunciaEDField() As tipoDestinoCritDenunciaED
        
        ''' <summary>
        ''' SByte value of tpSituacao (Order 9), limited to -128 through 127.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRelatorioFiscalizacao() As String
            Get
                Return Me.indRelatorioFiscalizacaoField
            End Get
            Set
                Me.indRelatorioFiscalizacaoField = value
                Me.RaisePropertyChanged("indRelatorioFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritDenunciaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property tipoDestinoCritDenunciaED() As tipoDestinoCritDenunciaED()
            Get
                ' Items are written as sibling tipoDestinoCritDenunciaED elements with no wrapper.
                ' A Nothing entry becomes an element marked xsi:nil, and a Nothing array writes no
                ' elements at all.
                Return Me.tipoDestinoCritDenunciaEDField
            End Get
            Set
                ' Only a whole-array assignment raises the event; editing entries of the stored
                ' array does not.
                Me.tipoDestinoCritDenunciaEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritDenunciaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Change event for criterioFiscDenunciaED, raised by every setter in the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The copy to a local keeps the Nothing check and the invocation on the same handler
            ' list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this criterion instance and the argument carries only the property
                ' name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tipoDestinoCritDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codGddTipoDestino, Order 0. This class has no controlePropriedades member, unlike
        ''' tipoDestinoCritCdvED.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' Presence flag for codGddTipoDestino. If it is False, the Short is not written even when
        ''' nonzero.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao, Order 1, omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' nroIntCritFiscDenuncia within a row. Nothing here ties it to the enclosing
        ''' criterioFiscDenunciaED's value.
        ''' </summary>
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer value of nroIntTpDesCritDenu, the last element of this type (Order 3).
        ''' </summary>
        Private nroIntTpDesCritDenuField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntTpDesCritDenu. It must be set alongside the value for the value
        ''' to be sent.
        ''' </summary>
        Private nroIntTpDesCritDenuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' The value is stored, then the event is raised; no check prevents a redundant
                ' notification.
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpDesCritDenu() As Integer
            Get
                Return Me.nroIntTpDesCritDenuField
            End Get
            Set
                ' Setting nroIntTpDesCritDenu leaves nroIntTpDesCritDenuSpecified as it was.
                Me.nroIntTpDesCritDenuField = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDesCritDenuSpecified() As Boolean
            Get
                Return Me.nroIntTpDesCritDenuFieldSpecified
            End Get
            Set
                Me.nroIntTpDesCritDenuFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Change event for tipoDestinoCritDenunciaED, raised by every setter in the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the hidden event field into a local avoids invoking a list that was emptied
            ' after the check.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' An exception from a handler propagates back to the property setter that raised
                ' the event.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
