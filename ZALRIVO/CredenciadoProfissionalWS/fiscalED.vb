' Defines three XML-serializable data classes: a fiscalED holds an array of afastamentoFiscalED
' entries, and each entry holds one motivoAfastamentoFiscalED. XmlSerializer therefore walks
' fiscalED, then each afastamentoFiscalList item, then its motivo, when writing or reading a
' message. Each property wraps a private field, and its setter stores the value and then raises
' PropertyChanged with that property's name. Value-type properties come with an XmlIgnore Boolean
' named ...Specified. The serializer writes the element only when that flag is True and sets the
' flag when it reads the element, so callers must set both the value and its flag.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type itself, while each property's Form Unqualified
    ''' writes its child element with no namespace prefix. Serializable also lets the whole object
    ''' graph go through runtime serialization, and INotifyPropertyChanged lets data binding observe
    ''' every setter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class fiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With XmlElement on an array, no wrapper element is written: each item becomes its own
        ''' sibling afastamentoFiscalList element. For example, two items give two consecutive
        ''' elements. A null array writes nothing, and because IsNullable is True, a null item
        ''' inside the array is written as an element marked xsi:nil.
        ''' </summary>
        Private afastamentoFiscalListField() As afastamentoFiscalED
        
        ''' <summary>
        ''' Value-type fields cannot be null, so each one that has a matching ...Specified flag
        ''' relies on that flag to tell "absent" from zero. For example, codOperSCA = 0 with the
        ''' flag False is omitted, and with the flag True it is sent as 0.
        ''' </summary>
        Private codOperSCAField As Long
        
        ''' <summary>
        ''' Defaults to False, so a new instance sends codOperSCA only after a caller sets this flag
        ''' explicitly; setting codOperSCA alone does not change it.
        ''' </summary>
        Private codOperSCAFieldSpecified As Boolean
        
        Private cpfFiscalField As Long
        
        Private cpfFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members have no Specified flag: when null, the element is simply left
        ''' out, because IsNullable is not set here.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings follow the same rule: Nothing omits the element, while an empty string is
        ''' written as an empty element. No format check is applied to the address.
        ''' </summary>
        Private emailField As String
        
        Private nomeFiscalField As String
        
        ''' <summary>
        ''' Long maps to xs:long. When reading, text that is not a valid 64-bit integer makes the
        ''' serializer throw rather than set a default.
        ''' </summary>
        Private nroCelularField As Long
        
        Private nroCelularFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer maps to xs:int, so an incoming value outside the Int32 range fails
        ''' deserialization instead of wrapping around.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroMatriculaIdField As Long
        
        Private nroMatriculaIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu is stored and sent as given; nothing in this class increments or compares it.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no Specified flag: Nothing means the element is not sent.
        ''' </summary>
        Private siglaClienteSCAField As String
        
        ''' <summary>
        ''' The five totDistribExpTipo* counters are independent Integer pairs. Nothing here
        ''' computes TotGeral from the others or checks that they add up; the values are carried
        ''' exactly as set or received.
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
        ''' Set and read like the other counters, with no link to their sum in this class.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("afastamentoFiscalList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentoFiscalList() As afastamentoFiscalED()
            Get
                ' Returns the stored array reference, not a copy. Changing elements of the
                ' returned array alters this object without raising PropertyChanged.
                Return Me.afastamentoFiscalListField
            End Get
            Set
                ' Stores the caller's array reference as is, so later changes the caller makes to
                ' that array are seen here too.
                Me.afastamentoFiscalListField = value
                ' Raised on every assignment, even when the same value is set again, because no
                ' equality check comes first.
                Me.RaisePropertyChanged("afastamentoFiscalList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSCA() As Long
            Get
                ' The Order values 0 to 15 fix the element sequence on the wire. XmlSerializer
                ' requires that once any member uses Order, every serialized member does, so a new
                ' property needs its own unique Order.
                Return Me.codOperSCAField
            End Get
            Set
                ' Assigning a value leaves codOperSCASpecified unchanged; set that flag as well,
                ' or the value is dropped when serializing.
                Me.codOperSCAField = value
                Me.RaisePropertyChanged("codOperSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSCASpecified() As Boolean
            Get
                ' The serializer reads this flag before writing codOperSCA, and writes the element
                ' only when it is True.
                Return Me.codOperSCAFieldSpecified
            End Get
            Set
                ' During deserialization the serializer sets this to True when a codOperSCA
                ' element is present, so after reading, False means the message did not include
                ' it.
                Me.codOperSCAFieldSpecified = value
                Me.RaisePropertyChanged("codOperSCASpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfFiscal() As Long
            Get
                ' Returns the numeric value, 0 by default. Check cpfFiscalSpecified to tell a real
                ' zero from an absent element.
                Return Me.cpfFiscalField
            End Get
            Set
                ' As a Long, any leading zeros of the number are not kept; the value is sent as
                ' plain digits.
                Me.cpfFiscalField = value
                Me.RaisePropertyChanged("cpfFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfFiscalSpecified() As Boolean
            Get
                ' Controls whether cpfFiscal is written at all.
                Return Me.cpfFiscalFieldSpecified
            End Get
            Set
                ' A change to the flag raises its own notification, separate from the one for
                ' cpfFiscal.
                Me.cpfFiscalFieldSpecified = value
                Me.RaisePropertyChanged("cpfFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the held sessionED reference directly; changes made through it raise no
                ' notification on this object.
                Return Me.dadosSessaoField
            End Get
            Set
                ' A null value leaves dadosSessao out of the serialized output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property email() As String
            Get
                ' Nothing or an empty string is returned as set; the setter does no trimming or
                ' validation.
                Return Me.emailField
            End Get
            Set
                ' The raw string is stored as is and then written as element text, with XML
                ' escaping done by the serializer.
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeFiscal() As String
            Get
                ' No Specified flag applies to strings; presence depends only on being non-null.
                Return Me.nomeFiscalField
            End Get
            Set
                ' Any string is accepted, including an empty one.
                Me.nomeFiscalField = value
                Me.RaisePropertyChanged("nomeFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroCelular() As Long
            Get
                ' Zero is returned both when 0 was received and when the element was absent;
                ' nroCelularSpecified tells which.
                Return Me.nroCelularField
            End Get
            Set
                ' As a Long, leading zeros and any formatting characters are not kept.
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCelularSpecified() As Boolean
            Get
                ' When False, nroCelular is left out even if it holds a non-zero value.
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
                ' Defaults to 0 until a value is set or read.
                Return Me.nroIntFiscalField
            End Get
            Set
                ' Assigning a value leaves nroIntFiscalSpecified unchanged.
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                ' When False, nroIntFiscal is not written.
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
                ' Returns the stored Long, meaningful only when nroMatriculaIdSpecified is True.
                Return Me.nroMatriculaIdField
            End Get
            Set
                ' Stores the value without range checks beyond the Long type itself.
                Me.nroMatriculaIdField = value
                Me.RaisePropertyChanged("nroMatriculaId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMatriculaIdSpecified() As Boolean
            Get
                ' When False, nroMatriculaId is left out of the output.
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
                ' Returns 0 when never set or not received; check seqAtuSpecified.
                Return Me.seqAtuField
            End Get
            Set
                ' Stores any Integer, including a negative one.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                ' When False, seqAtu is not written.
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
                ' Returns Nothing when the element was absent.
                Return Me.siglaClienteSCAField
            End Get
            Set
                ' Stores the string exactly as given.
                Me.siglaClienteSCAField = value
                Me.RaisePropertyChanged("siglaClienteSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                ' The serializer writes this counter only when
                ' totDistribExpTipoCriterioSuspSpecified is True.
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                ' Negative values are accepted; this setter does no range check.
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                ' False by default, so a new instance does not send this counter.
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set
                ' Set automatically to True by the serializer when the element is read.
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                ' Returns 0 when the element was absent; the paired flag tells which.
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                ' Stored without validation.
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                ' When False, totDistribExpTipoDenuncia is omitted.
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set
                ' Raises a notification for the flag itself, separate from the value's
                ' notification.
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                ' Meaningful only when its Specified flag is True.
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                ' Stored as given, with no link to the other counters.
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                ' When False, this counter is not written.
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set
                ' Set by the serializer on reading when the element is present.
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                ' Returns 0 until a value is set or read.
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                ' Stored as given.
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                ' When False, totDistribExpTipoPendencia is omitted.
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set
                ' Raises a notification under the flag's own name.
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                ' Holds whatever total was set or received; it is not derived from the four
                ' counters above.
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                ' Assigning a total does not update the other counters, and they do not update it.
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                ' When False, the total is not written even if non-zero.
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set
                ' The serializer sets this to True when it reads the element.
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter in this class, including the ...Specified flags, each
        ''' time with the name of the property that was assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise the same notification for members it adds.
        ''' VB's RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread. The field is already updated, so
            ' an exception thrown by a handler escapes from the setter after the new value is
            ' stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class afastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This entry carries its own sessionED reference, separate from the one on the enclosing
        ''' fiscalED; nothing here keeps the two in step.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date maps to xs:dateTime. The written text depends on the value's Kind: Utc adds a Z,
        ''' Local adds the local offset, and Unspecified adds no offset.
        ''' </summary>
        Private dthFimField As Date
        
        ''' <summary>
        ''' Without this flag, dthFim is not sent, so an open-ended entry can be sent by leaving it
        ''' False.
        ''' </summary>
        Private dthFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class checks that dthInicio comes before dthFim.
        ''' </summary>
        Private dthInicioField As Date
        
        ''' <summary>
        ''' When False, dthInicio is omitted and its default Date value is never sent.
        ''' </summary>
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object with its own nroIntMotAfastFiscal; no code keeps that number equal to
        ''' this entry's nroIntMotAfastFiscal field.
        ''' </summary>
        Private motivoAfastamentoFiscalEDField As motivoAfastamentoFiscalED
        
        ''' <summary>
        ''' String with no Specified flag: Nothing omits the element.
        ''' </summary>
        Private motivoCancelamentoField As String
        
        Private nroIntAfastFiscalField As Integer
        
        Private nroIntAfastFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotAfastFiscalField As Integer
        
        Private nroIntMotAfastFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. A received value outside that range
        ''' fails deserialization.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the held reference; null means the element was absent.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Null leaves dadosSessao out of the output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFim() As Date
            Get
                ' Returns the default Date value when unset; dthFimSpecified tells whether it is
                ' real.
                Return Me.dthFimField
            End Get
            Set
                ' Stored with its Kind unchanged, and that Kind decides the offset written.
                Me.dthFimField = value
                Me.RaisePropertyChanged("dthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSpecified() As Boolean
            Get
                ' When False, dthFim is left out of the message.
                Return Me.dthFimFieldSpecified
            End Get
            Set
                ' Set to True by the serializer when it reads a dthFim element.
                Me.dthFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicio() As Date
            Get
                ' Returns the default Date value when unset; check dthInicioSpecified.
                Return Me.dthInicioField
            End Get
            Set
                ' Assigning a date does not set dthInicioSpecified, and no comparison with dthFim
                ' is made.
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                ' When False, dthInicio is not written.
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                ' Raises a notification under the flag's own name.
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoAfastamentoFiscalED() As motivoAfastamentoFiscalED
            Get
                ' The property shares its type's name, so the element is written as
                ' motivoAfastamentoFiscalED.
                Return Me.motivoAfastamentoFiscalEDField
            End Get
            Set
                ' A null value omits the nested element entirely.
                Me.motivoAfastamentoFiscalEDField = value
                Me.RaisePropertyChanged("motivoAfastamentoFiscalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motivoCancelamento() As String
            Get
                ' Returns Nothing when no cancellation text was received.
                Return Me.motivoCancelamentoField
            End Get
            Set
                ' Stored as given; no check ties it to tpSituacao.
                Me.motivoCancelamentoField = value
                Me.RaisePropertyChanged("motivoCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAfastFiscal() As Integer
            Get
                ' Meaningful only when nroIntAfastFiscalSpecified is True.
                Return Me.nroIntAfastFiscalField
            End Get
            Set
                ' Stored without range checks.
                Me.nroIntAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntAfastFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAfastFiscalSpecified() As Boolean
            Get
                ' When False, nroIntAfastFiscal is omitted.
                Return Me.nroIntAfastFiscalFieldSpecified
            End Get
            Set
                ' Set by the serializer on reading when the element is present.
                Me.nroIntAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAfastFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                ' Duplicates the number on the parent fiscalED; nothing here keeps them equal.
                Return Me.nroIntFiscalField
            End Get
            Set
                ' Stored as given.
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                ' When False, nroIntFiscal is not written for this entry.
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                ' Raises a notification under the flag's own name.
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                ' Can differ from motivoAfastamentoFiscalED.nroIntMotAfastFiscal, because the two
                ' are set independently.
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                ' Stored as given; the nested motivo is not updated.
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                ' When False, this number is omitted.
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                ' Set by the serializer on reading when the element is present.
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Returns 0 when unset or absent; check tpSituacaoSpecified.
                Return Me.tpSituacaoField
            End Get
            Set
                ' Any SByte is accepted; the meaning of each value is not defined here.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                ' When False, tpSituacao is not written.
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Raises a notification under the flag's own name.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each setter in this class after the new value is stored.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can reuse it; it is a no-op when nothing is
        ''' subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh args object is built on each call, so handlers run synchronously and receive
            ' only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class motivoAfastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This carries its own session reference, independent of the one on the enclosing entry.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A string with no Specified flag: Nothing omits the element and an empty string sends an
        ''' empty one.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Stored and sent as plain text; this class does not use it.
        ''' </summary>
        Private descricaoObrigaDthFimField As String
        
        ''' <summary>
        ''' Kept as a string, not a Boolean, so whatever text arrives is held as is; nothing in
        ''' these classes checks it against dthFim.
        ''' </summary>
        Private indObrigaDthFimField As String
        
        Private nroIntMotAfastFiscalField As Integer
        
        Private nroIntMotAfastFiscalFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the held reference, or null when the element was absent.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                ' Returns Nothing when no description was received.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoObrigaDthFim() As String
            Get
                ' Returned exactly as received or set.
                Return Me.descricaoObrigaDthFimField
            End Get
            Set
                Me.descricaoObrigaDthFimField = value
                Me.RaisePropertyChanged("descricaoObrigaDthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indObrigaDthFim() As String
            Get
                ' Returns the raw text; callers must interpret it themselves.
                Return Me.indObrigaDthFimField
            End Get
            Set
                Me.indObrigaDthFimField = value
                Me.RaisePropertyChanged("indObrigaDthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                ' Returns 0 when absent; nroIntMotAfastFiscalSpecified tells which.
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                ' Stored as given, with no link back to the owning afastamentoFiscalED.
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                ' When False, this number is not written.
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                ' Set to True by the serializer when it reads the element.
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class, flags included.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise it; it is a no-op with no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously, after the setter has already stored the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
