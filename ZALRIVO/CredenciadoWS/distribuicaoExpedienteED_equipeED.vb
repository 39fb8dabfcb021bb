' Holds the data for one distribution record, the team it points to, and that team's member
' entries, so that XmlSerializer can read and write them as XML in the namespace set on each
' XmlType attribute. A distribuicaoExpedienteED holds one equipeED. The equipeED holds an array of
' equipeFiscalED, and each of those points at a fiscalED, so the XML nests in that order, with the
' child elements of each type in the sequence its Order values fix. Every property setter stores
' its value in a private backing field and then calls the class's RaisePropertyChanged, so bound
' listeners hear of each assignment. Each Date, Integer and SByte member is paired with an
' XmlIgnore'd Specified flag: XmlSerializer checks the flag before writing the element and sets it
' when it reads the element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class distribuicaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified partner: XmlSerializer leaves out the
        ''' dadosSessao element while this is Nothing, and on read the field stays Nothing when the
        ''' element is absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing value writes no descricao element, while an empty string writes an empty one,
        ''' so the receiver can tell the two cases apart.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Starts at Date.MinValue, midnight on 1 January of year 1. That default goes out only if
        ''' dthCancelamentoFieldSpecified is set True, which is why the flag below exists.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        ''' <summary>
        ''' Starts False. XmlSerializer writes dthCancelamento only while this is True and sets it
        ''' True when it reads that element, so code that fills the date must also set the flag or
        ''' the date is silently dropped.
        ''' </summary>
        Private dthCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as the cancellation date: stored as given, with no check against the other
        ''' dates of this record, and sent only when its flag is True.
        ''' </summary>
        Private dthDevolucaoField As Date
        
        Private dthDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No ordering rule ties this to dthRecebimentoDistribuicao, dthDevolucao or
        ''' dthCancelamento; any combination of the four dates is stored and serialized exactly as
        ''' assigned.
        ''' </summary>
        Private dthDistribuicaoField As Date
        
        Private dthDistribuicaoFieldSpecified As Boolean
        
        Private dthRecebimentoDistribuicaoField As Date
        
        Private dthRecebimentoDistribuicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested team object, written as a child element named equipeED. Its own members follow
        ''' the Order values of the equipeED class, not those of this class.
        ''' </summary>
        Private equipeEDField As equipeED
        
        ''' <summary>
        ''' The Integer default of 0 looks the same as a received 0 unless the flag is read.
        ''' Example: XML with no exibeMsg element gives exibeMsg = 0 and exibeMsgSpecified = False,
        ''' while XML with exibeMsg set to 0 gives 0 and True.
        ''' </summary>
        Private exibeMsgField As Integer
        
        Private exibeMsgFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element name comes from the property name expedienteAux, since its XmlElement
        ''' attribute gives no explicit name. The type is expedienteED.
        ''' </summary>
        Private expedienteAuxField As expedienteED
        
        ''' <summary>
        ''' Plain string with no Specified partner; whatever text is assigned is written unchanged,
        ''' and Nothing omits the element.
        ''' </summary>
        Private indCorrecaoField As String
        
        ''' <summary>
        ''' Held apart from nroIntMotDevolExpedienteField. Setting either one does not update the
        ''' other, so code that changes the reason must keep both in step itself.
        ''' </summary>
        Private motivoDevolExpedienteEDField As motivoDevolExpedienteED
        
        ''' <summary>
        ''' The Integer value and its flag below are independent fields. Assigning
        ''' nroIntDistribuicaoExp = 7 while the flag is still False leaves the number out of the XML
        ''' entirely.
        ''' </summary>
        Private nroIntDistribuicaoExpField As Integer
        
        Private nroIntDistribuicaoExpFieldSpecified As Boolean
        
        ''' <summary>
        ''' This record keeps its own team number next to the one inside equipeEDField. Nothing here
        ''' makes them match, so a record can carry nroIntEquipe 3 while equipeED.nroIntEquipe holds
        ''' 5.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of any nroIntFiscal found in the team's equipeFiscal entries; no
        ''' lookup or check links them.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotDevolExpedienteField As Integer
        
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Together with periodoDistribuicaoInicialField this forms a date range, but the setters
        ''' do not require Inicial to be on or before Final. A reversed pair is stored and sent as
        ''' given.
        ''' </summary>
        Private periodoDistribuicaoFinalField As Date
        
        Private periodoDistribuicaoFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared after the final date and given Order 17, one after Final's 16, so in the XML
        ''' the initial date is written after the final one.
        ''' </summary>
        Private periodoDistribuicaoInicialField As Date
        
        Private periodoDistribuicaoInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order is 0 here and rises to 17 across this class's 18 XmlElement members. Once any
        ''' member uses Order, XmlSerializer requires it on all serialized members, and changing a
        ''' number changes the element sequence on the wire. Unqualified form writes child elements
        ''' without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored object as it is. Changes made to members of that object are
                ' announced, if at all, by its own class, not by this one.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' The event is raised only after the field is stored, so a handler that reads
                ' dadosSessao back inside the event already sees the new value.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places descricao directly after dadosSessao, matching the declared sequence of
        ''' the backing fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                ' The name is a literal string. Renaming the property without updating this text
                ' would make bound listeners watch a name that no longer fires.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Written in xs:dateTime form when its flag is True. The property itself accepts any Date,
        ''' including Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set(ByVal value As Date)
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer finds it
        ''' purely through the name pattern of the member name followed by Specified, so renaming
        ''' either side breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthCancelamentoFieldSpecified = value
                ' Flag changes are announced under their own property name, so a listener on
                ' dthCancelamento alone does not hear when only the flag flips.
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDevolucao() As Date
            Get
                Return Me.dthDevolucaoField
            End Get
            Set(ByVal value As Date)
                Me.dthDevolucaoField = value
                Me.RaisePropertyChanged("dthDevolucao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as the cancellation flag, here controlling whether dthDevolucao is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolucaoSpecified() As Boolean
            Get
                Return Me.dthDevolucaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolucaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthDistribuicao() As Date
            Get
                Return Me.dthDistribuicaoField
            End Get
            Set(ByVal value As Date)
                Me.dthDistribuicaoField = value
                Me.RaisePropertyChanged("dthDistribuicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls dthDistribuicao. It does not change when that date is set, so both need
        ''' assigning when building a record to send.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthDistribuicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDistribuicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecebimentoDistribuicao() As Date
            Get
                Return Me.dthRecebimentoDistribuicaoField
            End Get
            Set(ByVal value As Date)
                Me.dthRecebimentoDistribuicaoField = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls dthRecebimentoDistribuicao. It is set True automatically when that element is
        ''' read from XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecebimentoDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoDistribuicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthRecebimentoDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with the equipeED type. Inside this class the As clause
        ''' still resolves to the type, and the element is written as equipeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set(ByVal value As equipeED)
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 puts exibeMsg between the nested team and expedienteAux in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Integer
            Get
                Return Me.exibeMsgField
            End Get
            Set(ByVal value As Integer)
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        ''' <summary>
        ''' Read this flag before trusting exibeMsg, because 0 is both the default and a value the
        ''' service may actually send.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property expedienteAux() As expedienteED
            Get
                Return Me.expedienteAuxField
            End Get
            Set(ByVal value As expedienteED)
                Me.expedienteAuxField = value
                Me.RaisePropertyChanged("expedienteAux")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCorrecao() As String
            Get
                Return Me.indCorrecaoField
            End Get
            Set(ByVal value As String)
                Me.indCorrecaoField = value
                Me.RaisePropertyChanged("indCorrecao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 places the reason object before nroIntDistribuicaoExp; its Integer counterpart,
        ''' nroIntMotDevolExpediente, comes later at Order 15.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoDevolExpedienteED() As motivoDevolExpedienteED
            Get
                Return Me.motivoDevolExpedienteEDField
            End Get
            Set(ByVal value As motivoDevolExpedienteED)
                Me.motivoDevolExpedienteEDField = value
                Me.RaisePropertyChanged("motivoDevolExpedienteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDistribuicaoExp() As Integer
            Get
                Return Me.nroIntDistribuicaoExpField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDistribuicaoExpField = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExp")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntDistribuicaoExp. Both fields start out as 0 and False on a new
        ''' instance.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDistribuicaoExpSpecified() As Boolean
            Get
                Return Me.nroIntDistribuicaoExpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDistribuicaoExpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExpSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntEquipe. As False it omits only this record's team number; the nested
        ''' equipeED is written according to its own flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntExpediente. The number is unrelated to anything inside expedienteAux
        ''' as far as this class is concerned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntFiscal at Order 14.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntMotDevolExpediente. It is independent of whether the
        ''' motivoDevolExpedienteED object is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property periodoDistribuicaoFinal() As Date
            Get
                Return Me.periodoDistribuicaoFinalField
            End Get
            Set(ByVal value As Date)
                Me.periodoDistribuicaoFinalField = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with periodoDistribuicaoFinal. Setting the final date but not this flag sends a
        ''' range with no end.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoFinalSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoFinalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.periodoDistribuicaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property periodoDistribuicaoInicial() As Date
            Get
                Return Me.periodoDistribuicaoInicialField
            End Get
            Set(ByVal value As Date)
                Me.periodoDistribuicaoInicialField = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicial")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with periodoDistribuicaoInicial, the last element (Order 17) this class writes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoInicialSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoInicialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.periodoDistribuicaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. With no handlers attached, RaiseEvent does nothing, so
        ''' setters cost little when nothing is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can announce its own properties through the same
        ''' event. The sender passed is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call. Setters call this even when
            ' the new value equals the old one, so listeners can receive repeated notices for an
            ' unchanged value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class equipeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The team object nested under distribuicaoExpedienteED.equipeED. It carries a
        ''' description, its member entries, five Integer totals, seqAtu and tpSituacao, and it
        ''' serializes its 11 XmlElement members in Order 0 to 10.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Array of member entries. The setter stores the array reference itself, so later writes
        ''' into its slots raise no PropertyChanged; only assigning a whole array does.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu is also declared on each equipeFiscalED. The team's value and the members' values
        ''' are separate fields with no link between them here.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field and the next four totals are plain stored counts; none is computed in this
        ''' class.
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
        ''' totDistribExpTipoTotGeral is not derived from the four other totals. Example: totals of
        ''' 2, 3, 1 and 4 arriving with TotGeral 9 keep 9 here, since nothing sums them to 10.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127. With Option Strict Off, assigning an Integer compiles as
        ''' an implicit narrowing, so tpSituacao = 200 throws OverflowException at run time rather
        ''' than being rejected at build time.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts the session first in the team element as well, mirroring the layout of the
        ''' outer record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name and XmlElement on an array write each item as a repeated sibling
        ''' equipeFiscal element with no wrapper. IsNullable True turns Nothing entries into nil
        ''' elements instead of dropping them. Example: three entries with the middle one Nothing
        ''' produce three elements, the second marked xsi:nil. A Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                ' Returns the live array, so callers can change entries in place without this
                ' class noticing.
                Return Me.equipeFiscalField
            End Get
            Set(ByVal value As equipeFiscalED())
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntEquipe. It controls only the team number element, not the member
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set(ByVal value As Integer)
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with seqAtu at Order 4.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set(ByVal value As Integer)
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with totDistribExpTipoCriterioSusp. When False, the receiver gets no count for
        ''' this type rather than a count of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set(ByVal value As Integer)
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with totDistribExpTipoDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set(ByVal value As Integer)
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with totDistribExpTipoFiscalComplem.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set(ByVal value As Integer)
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with totDistribExpTipoPendencia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set(ByVal value As Integer)
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with totDistribExpTipoTotGeral. It can be True while the four type totals are
        ''' unspecified, or the other way round.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer maps SByte to the XML byte type, so a value sent back outside -128 to 127
        ''' fails during reading rather than being clipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with tpSituacao, the last element (Order 10) of the team.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' A separate event from the one on distribuicaoExpedienteED. Changes inside the team do
        ''' not propagate to the record that holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised once per setter call, with the literal property name as the argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class equipeFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One member entry inside equipeED.equipeFiscal. It links a fiscalED object with the
        ''' numbers nroIntEquipe, nroIntEquipeFiscal and nroIntFiscal, plus seqAtu and a start and
        ''' end date, and serializes its 8 XmlElement members in Order 0 to 7.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The final date is declared and ordered before the start date, so in the XML
        ''' dthFinalVigencia comes first, at Order 1.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' No check keeps dthInicioVigencia on or before dthFinalVigencia. A reversed pair is
        ''' stored and sent unchanged.
        ''' </summary>
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held apart from nroIntFiscalField. The fiscalED object and the number are set and
        ''' serialized independently, with nothing forcing them to agree.
        ''' </summary>
        Private fiscalEDField As fiscalED
        
        ''' <summary>
        ''' Repeats the team number of the equipeED that owns the array. The entry has no reference
        ''' back to that team, so keeping the numbers equal is up to the code that fills them.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when nroIntEquipeFiscalFieldSpecified is True. The default 0 otherwise stays
        ''' local.
        ''' </summary>
        Private nroIntEquipeFiscalField As Integer
        
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unqualified form, as on every element in this document, so member elements carry no
        ''' namespace prefix even when nested three levels deep.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set(ByVal value As Date)
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with dthFinalVigencia. Leaving it False sends an entry with no end date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set(ByVal value As Date)
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with dthInicioVigencia. It is set True when the start date is read from XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set(ByVal value As fiscalED)
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntEquipe for this entry.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntEquipeFiscal() As Integer
            Get
                Return Me.nroIntEquipeFiscalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEquipeFiscalField = value
                Me.RaisePropertyChanged("nroIntEquipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntEquipeFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFiscalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEquipeFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroIntFiscal. It is unrelated to whether the fiscalED property holds an
        ''' object.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set(ByVal value As Integer)
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with seqAtu, the last element (Order 7) of the entry.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Announces the change on this entry only. The owning equipeED raises nothing when one
            ' of its entries changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
