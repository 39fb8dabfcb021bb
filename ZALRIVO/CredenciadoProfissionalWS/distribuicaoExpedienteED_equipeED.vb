' Defines three XML-serializable records that travel as SOAP message content: a
' distribuicaoExpedienteED holds one equipeED, which holds an array of equipeFiscalED, and each of
' those points to a fiscalED. Every public property reads or writes a private backing field, and
' every setter raises PropertyChanged with the property's own name after the store. Value-type
' members are paired with an XmlIgnore'd ...Specified flag. XmlSerializer reads that flag to
' decide whether to write the element, and sets it when it reads the element. A caller must
' therefore set both the value and its flag for the value to be sent. The Order arguments fix the
' element sequence on the wire, so reordering them changes the XML produced.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class distribuicaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record for one distribuicaoExpedienteED. It carries a session object, dates, numeric
        ''' keys and three nested records. No shown member validates or links them. Whatever is
        ''' assigned is stored and serialized as is. The class is Partial, so other declarations may
        ''' add members to the same type. This field holds a reference, so when it is Nothing the
        ''' dadosSessao element is simply left out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings have no Specified companion. XmlSerializer decides from the reference itself:
        ''' Nothing omits the element, while an empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Starts at Date's default value until assigned. Without dthCancelamentoFieldSpecified set
        ''' to True, whatever value sits here is never written to the XML.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        ''' <summary>
        ''' Companion flag for dthCancelamentoField. Example: set dthCancelamento to a date but
        ''' leave this False, and the outgoing message has no dthCancelamento element at all.
        ''' </summary>
        Private dthCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as the cancellation date. When a response is read without a
        ''' dthDevolucao element, this field keeps Date's default and its flag stays False.
        ''' </summary>
        Private dthDevolucaoField As Date
        
        Private dthDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Both dthDistribuicao and dthRecebimentoDistribuicao are independent Date fields. Nothing
        ''' in this class checks that one precedes the other.
        ''' </summary>
        Private dthDistribuicaoField As Date
        
        Private dthDistribuicaoFieldSpecified As Boolean
        
        Private dthRecebimentoDistribuicaoField As Date
        
        Private dthRecebimentoDistribuicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested equipeED reference serialized as a child element at Order 6. When Nothing, the
        ''' element is omitted, since no IsNullable is set here.
        ''' </summary>
        Private equipeEDField As equipeED
        
        ''' <summary>
        ''' exibeMsg is an Integer defaulting to 0. It follows the Specified pattern, so 0 with the
        ''' flag False is omitted, while 0 with the flag True is written as 0.
        ''' </summary>
        Private exibeMsgField As Integer
        
        Private exibeMsgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds an expedienteED object under the element name expedienteAux. The element takes the
        ''' property name, not the type name.
        ''' </summary>
        Private expedienteAuxField As expedienteED
        
        ''' <summary>
        ''' Free text with no length or value checks in this class. Its only constraint is that a
        ''' Nothing value drops the element.
        ''' </summary>
        Private indCorrecaoField As String
        
        ''' <summary>
        ''' Nested motivoDevolExpedienteED reference alongside the separate integer key
        ''' nroIntMotDevolExpediente. The class never compares the two or keeps them in step.
        ''' </summary>
        Private motivoDevolExpedienteEDField As motivoDevolExpedienteED
        
        ''' <summary>
        ''' Integer key sent only when nroIntDistribuicaoExpFieldSpecified is True. Assigning a
        ''' number alone is not enough to put it on the wire.
        ''' </summary>
        Private nroIntDistribuicaoExpField As Integer
        
        Private nroIntDistribuicaoExpFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntEquipe also exists inside the nested equipeED. Both are serialized separately and
        ''' may disagree, because no code here copies one into the other.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntFiscal is a plain Integer that appears here and in equipeFiscalED. Each instance
        ''' keeps its own copy.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotDevolExpedienteField As Integer
        
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The final and initial bounds of the distribution period are separate Date fields, each
        ''' with its own flag. No check enforces that the initial bound is on or before the final
        ''' one.
        ''' </summary>
        Private periodoDistribuicaoFinalField As Date
        
        Private periodoDistribuicaoFinalFieldSpecified As Boolean
        
        Private periodoDistribuicaoInicialField As Date
        
        Private periodoDistribuicaoInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes dadosSessao the first child element. Every XmlElementAttribute in the
        ''' class carries an Order, and XmlSerializer requires that consistency once any member uses
        ''' Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The store happens before the event is raised, so a handler reading dadosSessao
                ' inside PropertyChanged already sees the new value.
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
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                ' Assigning a date here leaves dthCancelamentoSpecified unchanged. Callers that
                ' build a request must also set that flag, or the element is dropped.
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' dthCancelamento by the name suffix Specified and uses it as the emit/present switch.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own PropertyChanged, named with the Specified
                ' suffix. A listener watching only dthCancelamento is not notified when the
                ' element is switched on or off.
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDevolucao() As Date
            Get
                Return Me.dthDevolucaoField
            End Get
            Set
                Me.dthDevolucaoField = value
                Me.RaisePropertyChanged("dthDevolucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolucaoSpecified() As Boolean
            Get
                Return Me.dthDevolucaoFieldSpecified
            End Get
            Set
                Me.dthDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolucaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthDistribuicao() As Date
            Get
                Return Me.dthDistribuicaoField
            End Get
            Set
                Me.dthDistribuicaoField = value
                Me.RaisePropertyChanged("dthDistribuicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDistribuicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecebimentoDistribuicao() As Date
            Get
                Return Me.dthRecebimentoDistribuicaoField
            End Get
            Set
                Me.dthRecebimentoDistribuicaoField = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecebimentoDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthRecebimentoDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property name equals its type name equipeED. Inside this class, the bare name refers
        ''' to the property, so code here that needs the type may have to qualify it with the
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                ' Replacing the nested record raises one event for equipeED. Later changes made
                ' through the nested object raise events on that object only, not on this one.
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Integer
            Get
                Return Me.exibeMsgField
            End Get
            Set
                ' Raised even when the new value equals the old one, because there is no equality
                ' check before the store.
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 puts expedienteAux after exibeMsg. Inserting a new element means renumbering the
        ''' Orders, and the result must still match the sequence the service's schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property expedienteAux() As expedienteED
            Get
                Return Me.expedienteAuxField
            End Get
            Set
                Me.expedienteAuxField = value
                Me.RaisePropertyChanged("expedienteAux")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCorrecao() As String
            Get
                Return Me.indCorrecaoField
            End Get
            Set
                Me.indCorrecaoField = value
                Me.RaisePropertyChanged("indCorrecao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoDevolExpedienteED() As motivoDevolExpedienteED
            Get
                Return Me.motivoDevolExpedienteEDField
            End Get
            Set
                Me.motivoDevolExpedienteEDField = value
                Me.RaisePropertyChanged("motivoDevolExpedienteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other integer keys, defaults to 0. The default is only distinguishable from an
        ''' explicit 0 through nroIntDistribuicaoExpSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDistribuicaoExp() As Integer
            Get
                Return Me.nroIntDistribuicaoExpField
            End Get
            Set
                Me.nroIntDistribuicaoExpField = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDistribuicaoExpSpecified() As Boolean
            Get
                Return Me.nroIntDistribuicaoExpFieldSpecified
            End Get
            Set
                ' During deserialization XmlSerializer calls this setter with True when the
                ' element is present. Reading a message therefore fires PropertyChanged for both
                ' the value and its flag.
                Me.nroIntDistribuicaoExpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExpSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntExpediente is kept apart from the expedienteAux object. Both can be filled and
        ''' each is serialized on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16 places the final period bound before the initial one (Order 17) in the XML. The
        ''' element sequence follows Order, not declaration meaning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property periodoDistribuicaoFinal() As Date
            Get
                Return Me.periodoDistribuicaoFinalField
            End Get
            Set
                Me.periodoDistribuicaoFinalField = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoFinalSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoFinalFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property periodoDistribuicaoInicial() As Date
            Get
                Return Me.periodoDistribuicaoInicialField
            End Get
            Set
                ' Stores the value without comparing it to periodoDistribuicaoFinal. Any range
                ' check has to happen in calling code.
                Me.periodoDistribuicaoInicialField = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoInicialSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoInicialFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Handlers are attached per instance, and no
        ''' handler is attached by anything shown here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class and Protected, so derived classes can raise the
        ''' same notification. It passes Me as sender and the given name unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call on
            ' instances nobody observes. A handler that throws propagates out of the setter after
            ' the field has already been stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class equipeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record for one equipeED. It carries its members as an array of equipeFiscalED plus
        ''' several integer counters and a small situation code. Like the other classes, it only
        ''' stores and notifies, with no cross-field checks.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Array field with no initializer, so it is Nothing until assigned or deserialized. Code
        ''' reading it must handle Nothing as well as a zero-length array.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu follows the value-plus-flag pattern. It is serialized only when
        ''' seqAtuFieldSpecified is True.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each of the five totDistribExp counters is an independent Integer with its own flag.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' totDistribExpTipoTotGeral is not computed from the other four counters. Example: setting
        ''' CriterioSusp 2, Denuncia 3, FiscalComplem 1 and Pendencia 4 leaves TotGeral at whatever
        ''' was assigned, not 10.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits the value to the range -128 to 127. XmlSerializer maps it to xs:byte, so
        ''' values outside that range in an incoming message fail to deserialize.
        ''' </summary>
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
        ''' Without XmlArray, each item is written as a repeated equipeFiscal element directly
        ''' inside equipeED, with no wrapper element. IsNullable makes a Nothing item appear as an
        ''' empty element marked xsi:nil, so item positions are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                Return Me.equipeFiscalField
            End Get
            Set
                ' Stores the array reference as given. Replacing or editing entries inside the
                ' array later raises no PropertyChanged, because only assigning a whole array goes
                ' through this setter.
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Same element name and type as nroIntEquipe in distribuicaoExpedienteED and
        ''' equipeFiscalED. Each class keeps its own field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' seqAtu also appears in equipeFiscalED. The two values are never compared or synchronized
        ''' by the shown code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 puts the general total after the four per-type counters in the XML sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is typed as SByte. Assigning an Integer outside -128 to 127 under Option
        ''' Strict Off compiles, but the implicit narrowing overflows at run time.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical in behavior to RaisePropertyChanged in distribuicaoExpedienteED. Each class
        ''' has its own event and handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class equipeFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record for one entry of equipeED.equipeFiscal. It links equipe and fiscal numbers and
        ''' holds a vigencia date range, an optional nested fiscalED, and seqAtu. It does not hold a
        ''' reference back to its equipeED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' dthFinalVigencia and dthInicioVigencia are independent, each with its own flag. No check
        ''' ensures the start is on or before the end.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested fiscalED reference. When present it is serialized alongside the separate
        ''' nroIntFiscal integer, and nothing here keeps the two consistent.
        ''' </summary>
        Private fiscalEDField As fiscalED
        
        ''' <summary>
        ''' nroIntEquipe here is independent of the owning equipeED's nroIntEquipe. Building an
        ''' equipeFiscal array does not copy the parent's number into each entry.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntEquipeFiscal is a separate integer key with its own Specified flag. It is
        ''' serialized at Order 5, between nroIntEquipe and nroIntFiscal.
        ''' </summary>
        Private nroIntEquipeFiscalField As Integer
        
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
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
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                ' Storing a date does not mark it present. dthFinalVigenciaSpecified must also be
                ' True or the element is omitted from the request.
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its type's name, fiscalED. The same shadowing applies as with
        ''' equipeED in distribuicaoExpedienteED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                ' This flag is set to True by XmlSerializer only when an nroIntEquipe element is
                ' present in the incoming XML. It stays False when the element is absent.
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntEquipeFiscal() As Integer
            Get
                Return Me.nroIntEquipeFiscalField
            End Get
            Set
                Me.nroIntEquipeFiscalField = value
                Me.RaisePropertyChanged("nroIntEquipeFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFiscalFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes seqAtu the last element of equipeFiscalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Raises this instance's event only. An equipeED holding this object in its array is not
        ''' notified of the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
