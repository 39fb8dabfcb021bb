Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class equipeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Team record for XmlSerializer. Child elements carry no namespace prefix, and the type
        ''' itself belongs to the namespace in XmlType. The Order values fix the element sequence in
        ''' the XML. XmlSerializer requires Order on every serialized member or on none, so
        ''' renumbering one changes the message the other side reads.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings have no Specified flag. A Nothing value leaves the element out, and an absent
        ''' element leaves the field Nothing.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Each item is written as its own equipeFiscal element, with no wrapper around the list. A
        ''' Nothing array writes no elements. IsNullable lets a Nothing item go out as an empty
        ''' element marked xsi:nil.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        ''' <summary>
        ''' Holds 0 on a new instance and after reading XML that lacks the nroIntEquipe element.
        ''' Whether that 0 is written back out depends only on the flag declared below, not on this
        ''' value.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes nroIntEquipe only while this flag is True, and sets it to True when
        ''' the element is read. Assigning nroIntEquipe = 42 alone leaves the flag False, so 42 is
        ''' never sent. The flag is also the only way to tell an absent value from a real 0.
        ''' </summary>
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with seqAtuFieldSpecified in the same way as nroIntEquipe. A new instance sends
        ''' no seqAtu element. Received text outside the Int32 range, -2147483648 through
        ''' 2147483647, makes deserialization fail rather than being clipped.
        ''' </summary>
        Private seqAtuField As Integer
        
        ''' <summary>
        ''' Set this to True whenever seqAtu should go out. If the setter for seqAtu runs alone, the
        ''' stored number changes and a PropertyChanged event fires, but the XML still leaves the
        ''' element out.
        ''' </summary>
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the first of four per-type counts, written at Order 5 through 8. Each count has
        ''' its own flag, so any subset of them can be sent. For example, if only
        ''' totDistribExpTipoDenuncia = 3 is set with its flag True, that is the only one of the
        ''' four elements in the output.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        ''' <summary>
        ''' The serializer checks this flag independently of the other three count flags. Turning on
        ''' one of them never turns on another.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as the count above. The value 0 with the flag True sends an explicit 0
        ''' element, while 0 with the flag False sends nothing.
        ''' </summary>
        Private totDistribExpTipoDenunciaField As Integer
        
        ''' <summary>
        ''' This is independent of the other count flags, and XmlSerializer sets it to True only
        ''' when the matching element is present in the input.
        ''' </summary>
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is one of the four per-type counts, with its own presence flag below. Nothing here
        ''' limits it to non-negative values.
        ''' </summary>
        Private totDistribExpTipoFiscalComplemField As Integer
        
        ''' <summary>
        ''' Same Specified rule as the other counts. Leaving it False keeps the element out even
        ''' when the count is nonzero.
        ''' </summary>
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the last of the four per-type counts and is written at Order 8, just before the
        ''' total.
        ''' </summary>
        Private totDistribExpTipoPendenciaField As Integer
        
        ''' <summary>
        ''' This is independent of the other count flags. A received element sets it to True, and
        ''' nothing here clears it afterwards.
        ''' </summary>
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This total is stored exactly as received or assigned. Nothing here recomputes it when
        ''' the four per-type counts above change, so it can disagree with their sum.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        ''' <summary>
        ''' The total's flag is separate from the four count flags. The total can therefore be sent
        ''' while every count is left out, or the counts can be sent without the total.
        ''' </summary>
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 through 127. A larger value cannot be assigned, and a received
        ''' value outside that range fails to deserialize.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' tpSituacao defaults to 0, so this flag is the only way to tell a received 0 from an
        ''' element that never arrived.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Nothing is accepted, and the dadosSessao element is then left out on writing,
                ' because this member does not set IsNullable.
                Me.dadosSessaoField = value
                ' There is no equality check. Assigning the same value again still raises
                ' PropertyChanged, and every setter in these classes behaves the same way.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' No trimming or length check is done here. An empty string still produces an
                ' empty descricao element, while Nothing produces no element at all.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                ' Returns the same array instance that was stored. Replacing an element through
                ' the returned array changes this object's contents without raising
                ' PropertyChanged.
                Return Me.equipeFiscalField
            End Get
            Set
                ' Only the array reference is stored. Later edits the caller makes to that array's
                ' slots are visible here, and no event is raised for them.
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                ' This changes only the number, never nroIntEquipeSpecified. Code that wants the
                ' new value sent has to set both properties.
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                ' Setting this to False hides the value on the next serialization but keeps it
                ' stored. For example, with nroIntEquipe = 42 and the flag going from True to
                ' False, the element is omitted and the getter still returns 42.
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' Stores the number without touching seqAtuSpecified, so assigning seqAtu = 5
                ' alone sends nothing.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                ' Assigning a total here does not alter any of the four per-type counts. Setting
                ' the counts does not alter this total either.
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' The type is SByte, so a caller holding a wider integer must convert it first.
                ' With Option Strict Off, VB converts implicitly, and a value such as 200 throws
                ' an overflow exception at the conversion.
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
                ' A deserialized object has this set to True only when a tpSituacao element was
                ' present. Re-serializing that object sends the element back unchanged.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that performs the set. XmlSerializer fills
        ''' objects through these setters, but a freshly created instance has no listeners attached
        ''' yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter here calls this after storing the new field value. A handler that reads the
        ''' property back from the sender therefore sees the new value, not the old one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' name passed must match the property name exactly, or bindings listening for that
            ' property ignore the event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class equipeFiscalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record linking one team to one inspector over a validity period. As in equipeED, each
        ''' value type has a Specified flag that decides whether the element is written at all.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue and is sent only when dthFinalVigenciaSpecified is
        ''' True. Nothing here checks that the final date falls on or after dthInicioVigencia.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        ''' <summary>
        ''' If only dthFinalVigencia is assigned and this flag stays False, the element is left out,
        ''' and the other side receives no final date at all.
        ''' </summary>
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Date is written as xs:dateTime text, including the time of day. Its DateTimeKind
        ''' decides whether an offset or a Z suffix is written, so a Local value and a Utc value for
        ''' the same clock time produce different text.
        ''' </summary>
        Private dthInicioVigenciaField As Date
        
        ''' <summary>
        ''' This is independent of dthFinalVigenciaFieldSpecified. Either date can be sent alone,
        ''' both can be sent, or neither.
        ''' </summary>
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested inspector is stored independently. Nothing keeps fiscalED.nroIntFiscal equal
        ''' to nroIntFiscal on this record.
        ''' </summary>
        Private fiscalEDField As fiscalED
        
        ''' <summary>
        ''' This field is not tied to the enclosing equipeED. Setting one never updates the other.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        ''' <summary>
        ''' This flag belongs to this record only. An equipeED whose nroIntEquipeSpecified is True
        ''' does not make this one True.
        ''' </summary>
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a separate number from both nroIntEquipe and nroIntFiscal. Nothing in this class
        ''' derives it from them or checks that it is consistent with them.
        ''' </summary>
        Private nroIntEquipeFiscalField As Integer
        
        ''' <summary>
        ''' Same Specified rule. With this flag False, nroIntEquipeFiscal is left out of the XML
        ''' whatever value it holds.
        ''' </summary>
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' If this is sent without fiscalED, the other side receives only the number, with no
        ''' inspector details.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        ''' <summary>
        ''' This flag can be True while fiscalED is Nothing, and fiscalED can be set while this flag
        ''' is False. No rule here ties the two together.
        ''' </summary>
        Private nroIntFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtuField is written at Order 7, the last element of this record. It is not linked to
        ''' the seqAtu on the enclosing equipeED or on the nested fiscalED.
        ''' </summary>
        Private seqAtuField As Integer
        
        ''' <summary>
        ''' This is set to True by the serializer when seqAtu is read. Callers building a record by
        ''' hand must set it themselves.
        ''' </summary>
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Each equipeFiscalED holds its own dadosSessao reference, written at Order 0.
                ' Nothing copies the enclosing equipeED's session into it.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                ' Assigning the date leaves dthFinalVigenciaSpecified unchanged. No comparison
                ' with dthInicioVigencia is made here.
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                ' Assigning Date.MinValue is accepted. If the flag is True, that value is written
                ' out like any other date.
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set
                ' A Nothing value leaves the fiscalED element out, because IsNullable is not set
                ' on this member. A non-Nothing value is written as a nested element at Order 3,
                ' between the two dates and nroIntEquipe.
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                ' Only this record's number changes. The nroIntEquipe of any equipeED holding this
                ' record in its equipeFiscal array stays as it was.
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                ' This stores the number only. It neither creates nor updates the nested fiscalED.
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' This stores the sequence value with no comparison against a previous value.
                ' Lowering it is accepted.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Setters of this class raise this event only for this object. Listeners on an equipeED
        ''' are not notified when one of its equipeFiscal items changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class has its own copy of this method and its own event. Nothing forwards
        ''' notifications between a parent record and its nested records.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class fiscalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Inspector record with contact details and per-type case counts. It uses the same Order,
        ''' Specified and change-notification rules as the team record.
        ''' </summary>
        Private afastamentoFiscalListField() As afastamentoFiscalED
        
        ''' <summary>
        ''' This is a Long, so the element must hold a value in the Int64 range. Text beyond that
        ''' range makes deserialization fail. The value is sent only when codOperSCAFieldSpecified
        ''' is True.
        ''' </summary>
        Private codOperSCAField As Long
        
        ''' <summary>
        ''' False on a new instance. The serializer sets it to True only when codOperSCA is read
        ''' from the input.
        ''' </summary>
        Private codOperSCAFieldSpecified As Boolean
        
        ''' <summary>
        ''' The value is held as a number, so leading zeros are not kept. A value written as 01234
        ''' reads back as 1234.
        ''' </summary>
        Private cpfFiscalField As Long
        
        ''' <summary>
        ''' Assigning cpfFiscal does not set this flag. Without it, the number is held locally but
        ''' never written to the XML.
        ''' </summary>
        Private cpfFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' In this class, dadosSessao sits at Order 3, after afastamentoFiscalList, codOperSCA and
        ''' cpfFiscal, not first as in the other two records. Moving it changes where the element
        ''' appears in the sequence.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' email, nomeFiscal and siglaClienteSCA have no Specified flag. Each is sent only when it
        ''' is not Nothing.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Like email, this is written at its fixed Order only when not Nothing. An empty string is
        ''' still written as an empty element.
        ''' </summary>
        Private nomeFiscalField As String
        
        ''' <summary>
        ''' Like cpfFiscal, this is numeric, so any leading zero or formatting characters are not
        ''' carried.
        ''' </summary>
        Private nroCelularField As Long
        
        ''' <summary>
        ''' Paired with nroCelularField. A received nroCelular element sets this to True, and
        ''' nothing here clears it.
        ''' </summary>
        Private nroCelularFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is this record's own inspector number. It is not tied to the nroIntFiscal stored on
        ''' an equipeFiscalED that references this object.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        ''' <summary>
        ''' This flag decides whether nroIntFiscal is written at Order 7. It is independent of the
        ''' same-named flag on equipeFiscalED.
        ''' </summary>
        Private nroIntFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a Long, read and written as an xs:long value. As with cpfFiscal, any leading
        ''' zeros in received text are not kept.
        ''' </summary>
        Private nroMatriculaIdField As Long
        
        ''' <summary>
        ''' The same rule applies as for the other Specified flags: False leaves nroMatriculaId out
        ''' of the XML.
        ''' </summary>
        Private nroMatriculaIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is written at Order 9 and is unrelated to seqAtu on the team records.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field has no Specified flag. Nothing omits the element, and any non-Nothing value,
        ''' including an empty string, is written at Order 10.
        ''' </summary>
        Private siglaClienteSCAField As String
        
        ''' <summary>
        ''' This is the first of the four per-type counts here, at Order 11 through 14. The team
        ''' record has the same counts, but nothing sums inspector counts into it.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' This has its own flag below and is written at Order 12 only while that flag is True.
        ''' </summary>
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is written at Order 13. It follows the same Specified rule as the other counts.
        ''' </summary>
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the last per-type count, at Order 14, just before the total at Order 15.
        ''' </summary>
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the team total, this is not derived from the per-type counts here. A change to one
        ''' of them leaves it unchanged.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        ''' <summary>
        ''' Separate from the four count flags, so the total can travel without the counts, or the
        ''' counts without it.
        ''' </summary>
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("afastamentoFiscalList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentoFiscalList() As afastamentoFiscalED()
            Get
                Return Me.afastamentoFiscalListField
            End Get
            Set
                ' Each array item is written as its own afastamentoFiscalList element at Order 0,
                ' ahead of every other member, with no wrapper element around them. Nothing items
                ' go out as elements marked xsi:nil because IsNullable is True, and the array is
                ' stored by reference.
                Me.afastamentoFiscalListField = value
                Me.RaisePropertyChanged("afastamentoFiscalList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSCA() As Long
            Get
                Return Me.codOperSCAField
            End Get
            Set
                Me.codOperSCAField = value
                Me.RaisePropertyChanged("codOperSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSCASpecified() As Boolean
            Get
                Return Me.codOperSCAFieldSpecified
            End Get
            Set
                Me.codOperSCAFieldSpecified = value
                Me.RaisePropertyChanged("codOperSCASpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfFiscal() As Long
            Get
                Return Me.cpfFiscalField
            End Get
            Set
                ' The number is stored as given. Nothing here checks its length or format, and
                ' negative values are accepted.
                Me.cpfFiscalField = value
                Me.RaisePropertyChanged("cpfFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfFiscalSpecified() As Boolean
            Get
                Return Me.cpfFiscalFieldSpecified
            End Get
            Set
                Me.cpfFiscalFieldSpecified = value
                Me.RaisePropertyChanged("cpfFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                ' This stores any string as given. No format check is done on it.
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeFiscal() As String
            Get
                Return Me.nomeFiscalField
            End Get
            Set
                Me.nomeFiscalField = value
                Me.RaisePropertyChanged("nomeFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroCelular() As Long
            Get
                Return Me.nroCelularField
            End Get
            Set
                ' This stores the numeric value only. Separators or a leading plus sign cannot be
                ' represented in it.
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCelularSpecified() As Boolean
            Get
                Return Me.nroCelularFieldSpecified
            End Get
            Set
                Me.nroCelularFieldSpecified = value
                Me.RaisePropertyChanged("nroCelularSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroMatriculaId() As Long
            Get
                Return Me.nroMatriculaIdField
            End Get
            Set
                Me.nroMatriculaIdField = value
                Me.RaisePropertyChanged("nroMatriculaId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMatriculaIdSpecified() As Boolean
            Get
                Return Me.nroMatriculaIdFieldSpecified
            End Get
            Set
                Me.nroMatriculaIdFieldSpecified = value
                Me.RaisePropertyChanged("nroMatriculaIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property siglaClienteSCA() As String
            Get
                Return Me.siglaClienteSCAField
            End Get
            Set
                ' Storing Nothing removes the element from the next serialization. Storing an
                ' empty string keeps the element.
                Me.siglaClienteSCAField = value
                Me.RaisePropertyChanged("siglaClienteSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                ' Assigning the total does not read or change the four per-type counts set above.
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' The event is raised synchronously by every setter of this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter of fiscalED calls this after storing its field. A handler therefore sees the
        ''' updated value when it reads the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This method can be called from a subclass too. The argument becomes
            ' PropertyChangedEventArgs.PropertyName unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
