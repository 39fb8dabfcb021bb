' Defines a data-carrying class that XmlSerializer maps to and from one XML type, with no logic
' beyond storing values and announcing changes. Each public property wraps one private field, and
' every setter stores the value and then calls RaisePropertyChanged with that property's own name.
' Value-typed members are paired with a Boolean ...Specified property. The serializer reads that
' flag to decide whether the element is written, and sets it when the element is read, so callers
' must set both halves. Reference-typed members, such as strings, nested objects and arrays, have
' no flag and are left out of the XML when they are Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' XmlType puts the type in the namespace given here. Every member uses Form Unqualified, so
    ''' the child elements are written without a namespace. DebuggerStepThrough makes the debugger
    ''' step over these accessors. DesignerCategory code makes designers open the class as code.
    ''' Implementing INotifyPropertyChanged is what lets data binding and other listeners react to
    ''' the setters below through the single PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class fiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer backing store that defaults to 0. On its own, a real 0 cannot be told apart from
        ''' "never set"; anoFieldSpecified makes that distinction.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' The flag starts as False, so a freshly created instance writes no ano element until a
        ''' caller sets anoSpecified to True.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the following value fields follow the same pattern: the value field is paired
        ''' with its own flag, declared on the next line.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        Private anoCodFiscFieldSpecified As Boolean
        
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object needs no flag, because Nothing already tells the serializer to leave the
        ''' element out.
        ''' </summary>
        Private cancelamentoFiscalizacaoField As cancelamentoFiscalizacaoED
        
        ''' <summary>
        ''' Strings here carry no IsNullable setting. Nothing omits the element, while an empty
        ''' string still writes an empty element, so the two reach the receiver differently.
        ''' </summary>
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' Held as SByte, so only -128 through 127 fit. An incoming value such as 200 fails
        ''' conversion and makes the whole deserialization throw instead of being truncated.
        ''' </summary>
        Private codGddSituacaoFiscalizField As SByte
        
        Private codGddSituacaoFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as Short, so only -32768 through 32767 fit. Larger numbers in the XML cause the
        ''' read to fail rather than wrap around.
        ''' </summary>
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        Private codMunicipioPesquisaField As Integer
        
        Private codMunicipioPesquisaFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedades
        
        Private credenciadoEDField As credenciadoED
        
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        Private dadosCredenciadoEDField As dadosCredenciadoED
        
        Private dadosSessaoField As sessionED
        
        Private distribuicaoExpedienteEDOrigemFiscalizacaoField As distribuicaoExpedienteED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. While the paired flag is False, that default is
        ''' never written, which is how an unset date is kept distinct from a real one.
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthAberturaFinalField As Date
        
        Private dthAberturaFinalFieldSpecified As Boolean
        
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthCargaOfflineField As Date
        
        Private dthCargaOfflineFieldSpecified As Boolean
        
        Private dthCargaOnlineField As Date
        
        Private dthCargaOnlineFieldSpecified As Boolean
        
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private dthEncerramentoFinalField As Date
        
        Private dthEncerramentoFinalFieldSpecified As Boolean
        
        Private dthInicioField As Date
        
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays are stored as plain arrays and replaced whole through the setter. Changing an
        ''' element in place raises no notification, because only the setter calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
        
        Private equipeEDField As equipeED
        
        Private expedientesField() As expedienteED
        
        Private fiscalizacaoExpedienteEDField() As fiscalizacaoExpedienteED
        
        Private fiscalizacaoPDFField() As fiscalizacaoPdfED
        
        Private gruposFiscalizadosField() As grupoFiscalizadoED
        
        Private historicoFiscalizacaoField() As historicoFiscalizacaoED
        
        ''' <summary>
        ''' A Boolean value with a Boolean flag, giving three states on the wire: absent, false and
        ''' true. Without the flag, an unset value would be sent as false.
        ''' </summary>
        Private indNaoValidaCredenAtivoField As Boolean
        
        Private indNaoValidaCredenAtivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the next three indicator-style members are plain strings with no flag. The
        ''' class checks no format or allowed values, so whatever a caller assigns is written as
        ''' given.
        ''' </summary>
        Private indProfisDesvincField As String
        
        Private indProfisVincField As String
        
        Private indVeicDesvincField As String
        
        Private indVeicVincField As String
        
        Private listaFiscEncerradasEncamField() As fiscEncerradaEncam
        
        Private msgConfirmaAberturaNPField As String
        
        ''' <summary>
        ''' These Integer members are paired with flags just like ano. A zero here is only sent when
        ''' its flag is True.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntFiscalAuxiliarField As Integer
        
        Private nroIntFiscalAuxiliarFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        Private nroIntTipoDenunciaField As Integer
        
        Private nroIntTipoDenunciaFieldSpecified As Boolean
        
        Private possuiDestinoInfrPendApontSimultField As Boolean
        
        Private possuiDestinoInfrPendApontSimultFieldSpecified As Boolean
        
        Private profRespPresenteField As String
        
        ''' <summary>
        ''' A Short with its own flag. Range and presence rules match codGddTipoFiscalizacaoField.
        ''' </summary>
        Private regionalField As Short
        
        Private regionalFieldSpecified As Boolean
        
        Private seqCodFiscField As Integer
        
        Private seqCodFiscFieldSpecified As Boolean
        
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' Another SByte member, limited to -128 through 127. It is paired with a flag like the
        ''' other value types.
        ''' </summary>
        Private trimestreField As SByte
        
        Private trimestreFieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' The last Date field, written as element Order 51, the final position in the sequence.
        ''' </summary>
        Private ultimaDataEncerrFiscOrigemField As Date
        
        Private ultimaDataEncerrFiscOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                ' The getter returns the stored value whatever anoSpecified says. Code reading a
                ' deserialized object must check the flag to know whether 0 came from the XML or
                ' is just the default.
                Return Me.anoField
            End Get
            Set
                ' Assigning here does not change anoFieldSpecified. For example, setting ano to 5
                ' while anoSpecified stays False writes no ano element at all.
                Me.anoField = value
                ' The event is raised after the store, so a handler that reads ano inside
                ' PropertyChanged already sees the new value. There is no equality check, so
                ' assigning the same number again still raises the event.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer ties it to ano
                ' through the Specified name suffix, so renaming either property without the other
                ' breaks the pairing.
                Return Me.anoFieldSpecified
            End Get
            Set
                ' When an ano element is present during deserialization, the serializer sets this
                ' flag to True. When the element is missing, the flag keeps its default False.
                Me.anoFieldSpecified = value
                ' The flag raises its own notification under the name anoSpecified, separate from
                ' the ano event. A listener tracking presence as well as value must watch both
                ' names.
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoCodFisc() As Integer
            Get
                ' Order decides where each element is written: anoCodFisc is second, after ano
                ' (Order 0) and before anoRegiao. Once any member has an Order, XmlSerializer
                ' requires one on every serialized member, so a new property without one makes
                ' building the serializer fail.
                Return Me.anoCodFiscField
            End Get
            Set
                ' As with ano, storing the number leaves anoCodFiscSpecified alone. Both must be
                ' set for the value to be written.
                Me.anoCodFiscField = value
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                ' Same store-then-notify order as the other setters. The string passed matches the
                ' property name exactly, which binding relies on to find the changed member.
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cancelamentoFiscalizacao() As cancelamentoFiscalizacaoED
            Get
                ' The getter hands back the same object reference held in the field. A caller that
                ' changes that object's members alters this instance's data without any
                ' PropertyChanged being raised from here.
                Return Me.cancelamentoFiscalizacaoField
            End Get
            Set
                ' Replacing the nested object, including setting it to Nothing to drop the
                ' element, raises one notification. Changes made inside the old or new object do
                ' not.
                Me.cancelamentoFiscalizacaoField = value
                Me.RaisePropertyChanged("cancelamentoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codAnoSeq() As String
            Get
                Return Me.codAnoSeqField
            End Get
            Set
                ' Written in sequence position 4. Setting Nothing removes the element from the
                ' next serialization, while an empty string keeps an empty element.
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codGddSituacaoFiscaliz() As SByte
            Get
                ' The SByte value is returned as stored. Check codGddSituacaoFiscalizSpecified
                ' before treating a 0 as a received value.
                Return Me.codGddSituacaoFiscalizField
            End Get
            Set
                ' No range check is needed here, because the SByte parameter type already rejects
                ' anything outside -128 to 127 at compile time or through conversion at the call
                ' site.
                Me.codGddSituacaoFiscalizField = value
                Me.RaisePropertyChanged("codGddSituacaoFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacaoFiscalizSpecified() As Boolean
            Get
                Return Me.codGddSituacaoFiscalizFieldSpecified
            End Get
            Set
                Me.codGddSituacaoFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoFiscalizSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                ' The Short setter, like the SByte one, leaves its flag untouched. Callers
                ' building a request must set codGddTipoFiscalizacaoSpecified to True as well.
                Me.codGddTipoFiscalizacaoField = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoFiscalizacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoFiscalizacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codMunicipioPesquisa() As Integer
            Get
                Return Me.codMunicipioPesquisaField
            End Get
            Set
                ' For example, with codMunicipioPesquisa set to 0 and its flag True, an element
                ' containing 0 is written in position 8. With the flag False, nothing is written
                ' for it.
                Me.codMunicipioPesquisaField = value
                Me.RaisePropertyChanged("codMunicipioPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioPesquisaSpecified() As Boolean
            Get
                Return Me.codMunicipioPesquisaFieldSpecified
            End Get
            Set
                Me.codMunicipioPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioPesquisaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The property shares its name with its type. The element name comes from the
                ' property, and its content follows the nested type's own XML mapping.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                Return Me.credenciadoEDField
            End Get
            Set
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                Return Me.credenciadoProfissionalEDField
            End Get
            Set
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dadosCredenciadoED() As dadosCredenciadoED
            Get
                Return Me.dadosCredenciadoEDField
            End Get
            Set
                Me.dadosCredenciadoEDField = value
                Me.RaisePropertyChanged("dadosCredenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The element is named dadosSessao after the property, not sessionED after the
                ' type, so renaming the property changes the XML the receiver sees.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property distribuicaoExpedienteEDOrigemFiscalizacao() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteEDOrigemFiscalizacaoField
            End Get
            Set
                ' Like the other nested objects, this is an object reference with no presence
                ' flag. Nothing means no element is written in position 14.
                Me.distribuicaoExpedienteEDOrigemFiscalizacaoField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteEDOrigemFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthAbertura() As Date
            Get
                ' The Date comes back exactly as stored. After deserialization, only
                ' dthAberturaSpecified tells whether it came from the XML or is the Date.MinValue
                ' default.
                Return Me.dthAberturaField
            End Get
            Set
                ' XmlSerializer writes Date values as xs:dateTime, and the value's Kind decides
                ' whether an offset or a UTC marker is written. Assign dates with a consistent
                ' Kind so the receiver reads the intended instant.
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaSpecified() As Boolean
            Get
                Return Me.dthAberturaFieldSpecified
            End Get
            Set
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthAberturaFinal() As Date
            Get
                ' This Date has its own flag. Nothing here relates it to dthAbertura or checks
                ' that one comes after the other, so any such rule must be enforced by callers.
                Return Me.dthAberturaFinalField
            End Get
            Set
                Me.dthAberturaFinalField = value
                Me.RaisePropertyChanged("dthAberturaFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaFinalSpecified() As Boolean
            Get
                Return Me.dthAberturaFinalFieldSpecified
            End Get
            Set
                Me.dthAberturaFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthCancelamento() As Date
            Get
                ' Written only when dthCancelamentoSpecified is True. Otherwise the element is
                ' left out even if a date has been stored.
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property dthCargaOffline() As Date
            Get
                ' The two load dates, offline and online, are independent members with independent
                ' flags. Setting one implies nothing about the other.
                Return Me.dthCargaOfflineField
            End Get
            Set
                Me.dthCargaOfflineField = value
                Me.RaisePropertyChanged("dthCargaOffline")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCargaOfflineSpecified() As Boolean
            Get
                Return Me.dthCargaOfflineFieldSpecified
            End Get
            Set
                Me.dthCargaOfflineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOfflineSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property dthCargaOnline() As Date
            Get
                Return Me.dthCargaOnlineField
            End Get
            Set
                Me.dthCargaOnlineField = value
                Me.RaisePropertyChanged("dthCargaOnline")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCargaOnlineSpecified() As Boolean
            Get
                Return Me.dthCargaOnlineFieldSpecified
            End Get
            Set
                Me.dthCargaOnlineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOnlineSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property dthEncerramento() As Date
            Get
                ' Same Date pattern in position 21. An encerramento value is only sent once its
                ' flag is True.
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property dthEncerramentoFinal() As Date
            Get
                Return Me.dthEncerramentoFinalField
            End Get
            Set
                ' Storing a date and raising the event happen together. The flag still has to be
                ' set separately for the date to be written.
                Me.dthEncerramentoFinalField = value
                Me.RaisePropertyChanged("dthEncerramentoFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoFinalSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFinalFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property dthInicio() As Date
            Get
                ' dthInicio, in position 23, is the last single Date before the array members
                ' begin.
                Return Me.dthInicioField
            End Get
            Set
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=24)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                ' XmlElement with an explicit name on an array writes each item as a sibling
                ' encaminhamentos element, with no container element. IsNullable True writes a
                ' Nothing item as an empty element marked xsi:nil instead of skipping it.
                Return Me.encaminhamentosField
            End Get
            Set
                ' The whole array reference is replaced and one notification is raised. A Nothing
                ' array writes no encaminhamentos elements at all.
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("expedientes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property expedientes() As expedienteED()
            Get
                ' The same unwrapped layout applies to expedientes. Three items produce three
                ' consecutive expedientes elements in position 26, and Nothing items among them
                ' are written as nil elements.
                Return Me.expedientesField
            End Get
            Set
                Me.expedientesField = value
                Me.RaisePropertyChanged("expedientes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoExpedienteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=27)>  _
        Public Property fiscalizacaoExpedienteED() As fiscalizacaoExpedienteED()
            Get
                ' The property, element and item type all share one name. Each array item becomes
                ' one fiscalizacaoExpedienteED element in position 27.
                Return Me.fiscalizacaoExpedienteEDField
            End Get
            Set
                Me.fiscalizacaoExpedienteEDField = value
                Me.RaisePropertyChanged("fiscalizacaoExpedienteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoPDF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=28)>  _
        Public Property fiscalizacaoPDF() As fiscalizacaoPdfED()
            Get
                ' The element name fiscalizacaoPDF differs in case from the item type
                ' fiscalizacaoPdfED. The XML uses the name given in the attribute, not the type
                ' name.
                Return Me.fiscalizacaoPDFField
            End Get
            Set
                Me.fiscalizacaoPDFField = value
                Me.RaisePropertyChanged("fiscalizacaoPDF")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gruposFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=29)>  _
        Public Property gruposFiscalizados() As grupoFiscalizadoED()
            Get
                ' Another unwrapped nullable array, in position 29. Replace the whole array to
                ' trigger a notification.
                Return Me.gruposFiscalizadosField
            End Get
            Set
                Me.gruposFiscalizadosField = value
                Me.RaisePropertyChanged("gruposFiscalizados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("historicoFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=30)>  _
        Public Property historicoFiscalizacao() As historicoFiscalizacaoED()
            Get
                ' historicoFiscalizacao in position 30 is the last array before the scalar
                ' indicator members.
                Return Me.historicoFiscalizacaoField
            End Get
            Set
                Me.historicoFiscalizacaoField = value
                Me.RaisePropertyChanged("historicoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property indNaoValidaCredenAtivo() As Boolean
            Get
                ' The Boolean returns False both when the XML said false and when the element was
                ' absent. indNaoValidaCredenAtivoSpecified separates the two cases.
                Return Me.indNaoValidaCredenAtivoField
            End Get
            Set
                ' Setting True here without also setting the flag writes nothing, so the receiver
                ' sees no value rather than true.
                Me.indNaoValidaCredenAtivoField = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indNaoValidaCredenAtivoSpecified() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoFieldSpecified
            End Get
            Set
                Me.indNaoValidaCredenAtivoFieldSpecified = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property indProfisDesvinc() As String
            Get
                ' Returns whatever string was stored, possibly Nothing when the element was absent
                ' from the XML.
                Return Me.indProfisDesvincField
            End Get
            Set
                Me.indProfisDesvincField = value
                Me.RaisePropertyChanged("indProfisDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property indProfisVinc() As String
            Get
                Return Me.indProfisVincField
            End Get
            Set
                Me.indProfisVincField = value
                Me.RaisePropertyChanged("indProfisVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property indVeicDesvinc() As String
            Get
                Return Me.indVeicDesvincField
            End Get
            Set
                ' The string is stored without trimming or validation, and one notification is
                ' raised per assignment.
                Me.indVeicDesvincField = value
                Me.RaisePropertyChanged("indVeicDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property indVeicVinc() As String
            Get
                Return Me.indVeicVincField
            End Get
            Set
                Me.indVeicVincField = value
                Me.RaisePropertyChanged("indVeicVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFiscEncerradasEncam", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=36)>  _
        Public Property listaFiscEncerradasEncam() As fiscEncerradaEncam()
            Get
                ' These items are written as sibling listaFiscEncerradasEncam elements in position
                ' 36. Nothing items inside the array are written as nil elements.
                Return Me.listaFiscEncerradasEncamField
            End Get
            Set
                Me.listaFiscEncerradasEncamField = value
                Me.RaisePropertyChanged("listaFiscEncerradasEncam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property msgConfirmaAberturaNP() As String
            Get
                Return Me.msgConfirmaAberturaNPField
            End Get
            Set
                ' Free text stored as given. A message placed here is only sent if it is not
                ' Nothing.
                Me.msgConfirmaAberturaNPField = value
                Me.RaisePropertyChanged("msgConfirmaAberturaNP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property nroIntFiscalAuxiliar() As Integer
            Get
                Return Me.nroIntFiscalAuxiliarField
            End Get
            Set
                Me.nroIntFiscalAuxiliarField = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalAuxiliarSpecified() As Boolean
            Get
                Return Me.nroIntFiscalAuxiliarFieldSpecified
            End Get
            Set
                Me.nroIntFiscalAuxiliarFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                ' nroIntFiscalizacao follows the same pairing as nroIntEquipe. A 0 sent with its
                ' flag True cannot be told apart from 0 by type alone, so the flag is the only
                ' presence signal.
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                ' Stores the Integer in position 41 and notifies. nroIntRegiaoSpecified must also
                ' be True for it to be written.
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set
                ' As with the other Integer members, the full Integer range is accepted. No check
                ' of allowed codes happens in this class.
                Me.nroIntTipoDenunciaField = value
                Me.RaisePropertyChanged("nroIntTipoDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntTipoDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property possuiDestinoInfrPendApontSimult() As Boolean
            Get
                ' This Boolean has three states on the wire, like indNaoValidaCredenAtivo. It is
                ' written in position 43 only when its flag is True.
                Return Me.possuiDestinoInfrPendApontSimultField
            End Get
            Set
                Me.possuiDestinoInfrPendApontSimultField = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimult")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiDestinoInfrPendApontSimultSpecified() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultFieldSpecified
            End Get
            Set
                ' The flag's setter raises its own event. Flipping the flag to False keeps the
                ' stored Boolean but stops it from being written.
                Me.possuiDestinoInfrPendApontSimultFieldSpecified = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimultSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property profRespPresente() As String
            Get
                Return Me.profRespPresenteField
            End Get
            Set
                ' Plain string in position 44 with no flag. Nothing omits it.
                Me.profRespPresenteField = value
                Me.RaisePropertyChanged("profRespPresente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property regional() As Short
            Get
                Return Me.regionalField
            End Get
            Set
                ' The Short is stored and announced. Pair it with regionalSpecified set to True to
                ' include it in the XML.
                Me.regionalField = value
                Me.RaisePropertyChanged("regional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regionalSpecified() As Boolean
            Get
                Return Me.regionalFieldSpecified
            End Get
            Set
                Me.regionalFieldSpecified = value
                Me.RaisePropertyChanged("regionalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                ' The Integer sequence value is written in position 46 when seqCodFiscSpecified is
                ' True.
                Me.seqCodFiscField = value
                Me.RaisePropertyChanged("seqCodFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodFiscSpecified() As Boolean
            Get
                Return Me.seqCodFiscFieldSpecified
            End Get
            Set
                Me.seqCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                ' A Short code with its own flag. A value read from XML outside the Short range
                ' fails deserialization.
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                ' Same Short handling as tpCredenKgid213, written in position 48.
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property trimestre() As SByte
            Get
                ' The SByte getter returns 0 when nothing was received. trimestreSpecified shows
                ' whether that 0 is real.
                Return Me.trimestreField
            End Get
            Set
                ' For example, assigning 3 and setting trimestreSpecified to True writes an
                ' element containing 3 in position 49. Values above 127 cannot be represented by
                ' the SByte type.
                Me.trimestreField = value
                Me.RaisePropertyChanged("trimestre")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property trimestreSpecified() As Boolean
            Get
                Return Me.trimestreFieldSpecified
            End Get
            Set
                Me.trimestreFieldSpecified = value
                Me.RaisePropertyChanged("trimestreSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' A string written in position 50, immediately before the final Date member.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property ultimaDataEncerrFiscOrigem() As Date
            Get
                Return Me.ultimaDataEncerrFiscOrigemField
            End Get
            Set
                ' The final Date in the sequence. Like the other dates, it is only written when
                ' ultimaDataEncerrFiscOrigemSpecified is True.
                Me.ultimaDataEncerrFiscOrigemField = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ultimaDataEncerrFiscOrigemSpecified() As Boolean
            Get
                Return Me.ultimaDataEncerrFiscOrigemFieldSpecified
            End Get
            Set
                ' During deserialization, the serializer sets this flag to True when the last
                ' element is present. When it is absent, the flag stays False and the Date stays
                ' at its default.
                Me.ultimaDataEncerrFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. Me
            ' is passed as sender, with a new PropertyChangedEventArgs per call, and handlers run
            ' synchronously before the setter returns. Being Protected lets derived classes raise
            ' notifications using the same exact-name convention.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
