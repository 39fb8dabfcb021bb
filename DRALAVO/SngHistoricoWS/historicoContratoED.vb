' Holds one contract history record for exchange with a remote XML web service, as a serializable
' data holder with no logic of its own. Each value lives in a private backing field behind a
' property whose XmlElement Order fixes its place in the element sequence, from 0 to 51. Every
' setter stores the value first and then calls the inherited RaisePropertyChanged with the
' property's own name. Each Long, Integer, Double and Date member has a Boolean companion ending
' in Specified, which XmlSerializer checks to decide whether that element is written. A caller
' must therefore set both the value and its flag for the value to reach the service.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SngHistoricoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.det.teltalix.com/")>  _
    Partial Public Class historicoContratoED
        Inherits appED
        
        ''' <summary>
        ''' String and object members have no Specified partner. XmlSerializer leaves out their
        ''' element while the reference is Nothing and writes it otherwise, so Nothing marks them as
        ''' absent.
        ''' </summary>
        Private chassiField As String
        
        ''' <summary>
        ''' Starts at zero and can never be Nothing, so a zero here looks the same as a real zero.
        ''' Only cnpjAgFieldSpecified tells the two apart.
        ''' </summary>
        Private cnpjAgField As Long
        
        ''' <summary>
        ''' Stays False until a caller sets cnpjAgSpecified or the deserializer reads a cnpjAg
        ''' element. While it is False, cnpjAgField is left out of outgoing XML.
        ''' </summary>
        Private cnpjAgFieldSpecified As Boolean
        
        Private codClienteIncField As String
        
        ''' <summary>
        ''' Paired with codMunicLibCredFieldSpecified below. The same value-and-flag layout repeats
        ''' for every value-typed field in the class.
        ''' </summary>
        Private codMunicLibCredField As Long
        
        Private codMunicLibCredFieldSpecified As Boolean
        
        Private codOperadorIncField As Long
        
        Private codOperadorIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Double members start at 0.0. Like the Long members, they depend on their Specified
        ''' companion to show whether a value is present.
        ''' </summary>
        Private comissaoField As Double
        
        Private comissaoFieldSpecified As Boolean
        
        Private cpfCnpjFinField As Long
        
        Private cpfCnpjFinFieldSpecified As Boolean
        
        Private dddAgField As Long
        
        Private dddAgFieldSpecified As Boolean
        
        Private dddFinField As Long
        
        Private dddFinFieldSpecified As Boolean
        
        Private descrMarcaField As String
        
        ''' <summary>
        ''' Date members start at Date.MinValue until assigned. While dthAditivoFieldSpecified is
        ''' False, that placeholder is not sent.
        ''' </summary>
        Private dthAditivoField As Date
        
        Private dthAditivoFieldSpecified As Boolean
        
        Private dthContrField As Date
        
        Private dthContrFieldSpecified As Boolean
        
        Private dthIncField As Date
        
        Private dthIncFieldSpecified As Boolean
        
        Private dthLibCredField As Date
        
        Private dthLibCredFieldSpecified As Boolean
        
        Private dthTransIncField As Date
        
        Private dthTransIncFieldSpecified As Boolean
        
        Private dthVcto1parcField As Date
        
        Private dthVcto1parcFieldSpecified As Boolean
        
        Private dthVctoUltpcField As Date
        
        Private dthVctoUltpcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object-typed field serialized as a child element built from enderecoED's own members. It
        ''' has no flag; Nothing leaves the element out.
        ''' </summary>
        Private enderecoAgEDField As enderecoED
        
        Private enderecoFinEDField As enderecoED
        
        Private indicesField As String
        
        ''' <summary>
        ''' Object-typed like the two address fields. Nothing in this class keeps it in step with
        ''' codMunicLibCredField or ufLibCredField.
        ''' </summary>
        Private municipioLibCreditoField As municipioED
        
        Private nomeAgField As String
        
        Private nomeFinField As String
        
        Private nroAdtvContrField As String
        
        Private nroContrField As String
        
        Private nroCotaConsField As Long
        
        Private nroCotaConsFieldSpecified As Boolean
        
        Private nroGrpConsField As String
        
        Private nroIntContratoField As Long
        
        Private nroIntContratoFieldSpecified As Boolean
        
        Private nroIntDocumentoField As Long
        
        Private nroIntDocumentoFieldSpecified As Boolean
        
        Private nroIntEnderAgField As Long
        
        Private nroIntEnderAgFieldSpecified As Boolean
        
        Private nroIntEnderFinField As Long
        
        Private nroIntEnderFinFieldSpecified As Boolean
        
        Private nroIntHistoricoField As Long
        
        Private nroIntHistoricoFieldSpecified As Boolean
        
        Private nroRestrField As Long
        
        Private nroRestrFieldSpecified As Boolean
        
        Private observacaoField As String
        
        Private penalidadeField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' Stored and serialized exactly like the other Long fields. No member of this class reads
        ''' it or acts on its value.
        ''' </summary>
        Private pointerField As Long
        
        Private pointerFieldSpecified As Boolean
        
        Private qtdParcField As Long
        
        Private qtdParcFieldSpecified As Boolean
        
        Private telefoneAgField As Long
        
        Private telefoneAgFieldSpecified As Boolean
        
        Private telefoneFinField As Long
        
        Private telefoneFinFieldSpecified As Boolean
        
        Private tpOperacaoField As String
        
        ''' <summary>
        ''' The only Integer field, so it holds 32-bit values and uses the same flag pattern as the
        ''' Long fields. It defaults to 0.
        ''' </summary>
        Private tpRestrField As Integer
        
        Private tpRestrFieldSpecified As Boolean
        
        Private txJuroAnoField As Double
        
        Private txJuroAnoFieldSpecified As Boolean
        
        Private txJuroMesField As Double
        
        Private txJuroMesFieldSpecified As Boolean
        
        Private txMoraField As Double
        
        Private txMoraFieldSpecified As Boolean
        
        Private txMultaField As Double
        
        Private txMultaFieldSpecified As Boolean
        
        Private ufLibCredField As String
        
        Private ufPlacaField As String
        
        Private vlrFinanciadoField As Double
        
        Private vlrFinanciadoFieldSpecified As Boolean
        
        Private vlrIofField As Double
        
        Private vlrIofFieldSpecified As Boolean
        
        Private vlrParcelaField As Double
        
        Private vlrParcelaFieldSpecified As Boolean
        
        Private vlrTxContrField As Double
        
        Private vlrTxContrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes the element name without a namespace prefix, and Order:=0 puts
        ''' this element first. Once any element member carries Order, XmlSerializer needs Order on
        ''' every element member, so a new property must also get a distinct Order number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                ' Plain assignment with no validation, trimming or length check. Whatever string
                ' the caller passes, including Nothing, is what gets serialized.
                Me.chassiField = value
                ' Runs after the field is updated, so code reacting to the notification reads the
                ' new value. It fires on every assignment, even when the value is unchanged,
                ' because nothing compares old and new.
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not touch cnpjAgSpecified. For example, assigning 12345 alone still
        ''' produces no cnpjAg element, because the serializer sees the flag as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnpjAg() As Long
            Get
                Return Me.cnpjAgField
            End Get
            Set
                Me.cnpjAgField = value
                ' The literal must match the property name exactly. A rename that misses this
                ' string leaves the notification carrying the old name.
                Me.RaisePropertyChanged("cnpjAg")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the name
        ''' cnpjAg plus Specified, uses it when writing, and sets it to True on reading whenever a
        ''' cnpjAg element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnpjAgSpecified() As Boolean
            Get
                Return Me.cnpjAgFieldSpecified
            End Get
            Set
                Me.cnpjAgFieldSpecified = value
                ' Raises a notification under the Specified name, separate from the one for
                ' cnpjAg. This makes a change of presence observable on its own.
                Me.RaisePropertyChanged("cnpjAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String member at Order 2. Nothing omits the element, and any other value is written as
        ''' its text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codClienteInc() As String
            Get
                Return Me.codClienteIncField
            End Get
            Set
                Me.codClienteIncField = value
                Me.RaisePropertyChanged("codClienteInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order numbers count only serialized properties. The ignored Specified flags take none,
        ''' which is why this value follows codClienteInc at 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicLibCred() As Long
            Get
                Return Me.codMunicLibCredField
            End Get
            Set
                Me.codMunicLibCredField = value
                Me.RaisePropertyChanged("codMunicLibCred")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a response that lacks a codMunicLibCred element leaves this False and the value
        ''' at 0. Check this flag before trusting a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicLibCredSpecified() As Boolean
            Get
                Return Me.codMunicLibCredFieldSpecified
            End Get
            Set
                Me.codMunicLibCredFieldSpecified = value
                Me.RaisePropertyChanged("codMunicLibCredSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 4, written as an integer element only when codOperadorIncSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codOperadorInc() As Long
            Get
                Return Me.codOperadorIncField
            End Get
            Set
                Me.codOperadorIncField = value
                Me.RaisePropertyChanged("codOperadorInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every companion flag here, it is independent of its value property. Turning it off
        ''' does not reset codOperadorInc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperadorIncSpecified() As Boolean
            Get
                Return Me.codOperadorIncFieldSpecified
            End Get
            Set
                Me.codOperadorIncFieldSpecified = value
                Me.RaisePropertyChanged("codOperadorIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes Doubles in invariant numeric form, so 1.5 appears as 1.5 whatever
        ''' the machine's culture settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property comissao() As Double
            Get
                Return Me.comissaoField
            End Get
            Set
                Me.comissaoField = value
                Me.RaisePropertyChanged("comissao")
            End Set
        End Property
        
        ''' <summary>
        ''' Turning this to False keeps comissao out of outgoing XML while the stored number stays
        ''' as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property comissaoSpecified() As Boolean
            Get
                Return Me.comissaoFieldSpecified
            End Get
            Set
                Me.comissaoFieldSpecified = value
                Me.RaisePropertyChanged("comissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member, so a value with leading zeros loses them. For example, 01234 is held and
        ''' written as 1234.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cpfCnpjFin() As Long
            Get
                Return Me.cpfCnpjFinField
            End Get
            Set
                Me.cpfCnpjFinField = value
                Me.RaisePropertyChanged("cpfCnpjFin")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for cpfCnpjFin to be sent. A value assigned with this left False is
        ''' silently dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjFinSpecified() As Boolean
            Get
                Return Me.cpfCnpjFinFieldSpecified
            End Get
            Set
                Me.cpfCnpjFinFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 7. It is stored and written on its own; nothing here combines it
        ''' with telefoneAg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dddAg() As Long
            Get
                Return Me.dddAgField
            End Get
            Set
                Me.dddAgField = value
                Me.RaisePropertyChanged("dddAg")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other flags. It is set to True by the deserializer when a dddAg
        ''' element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dddAgSpecified() As Boolean
            Get
                Return Me.dddAgFieldSpecified
            End Get
            Set
                Me.dddAgFieldSpecified = value
                Me.RaisePropertyChanged("dddAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 8. It is the counterpart of dddAg among the Fin-suffixed members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dddFin() As Long
            Get
                Return Me.dddFinField
            End Get
            Set
                Me.dddFinField = value
                Me.RaisePropertyChanged("dddFin")
            End Set
        End Property
        
        ''' <summary>
        ''' While False, dddFin is left out no matter what number it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dddFinSpecified() As Boolean
            Get
                Return Me.dddFinFieldSpecified
            End Get
            Set
                Me.dddFinFieldSpecified = value
                Me.RaisePropertyChanged("dddFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String member with no Specified companion. Absence is shown by Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:dateTime. The time-zone part that appears depends on the Kind of the
        ''' assigned value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthAditivo() As Date
            Get
                Return Me.dthAditivoField
            End Get
            Set
                Me.dthAditivoField = value
                Me.RaisePropertyChanged("dthAditivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, the Date.MinValue default is held back. Set to True without assigning
        ''' dthAditivo, it sends Date.MinValue itself, written as 0001-01-01T00:00:00.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAditivoSpecified() As Boolean
            Get
                Return Me.dthAditivoFieldSpecified
            End Get
            Set
                Me.dthAditivoFieldSpecified = value
                Me.RaisePropertyChanged("dthAditivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 11. No check here orders it against dthInc, dthLibCred or the
        ''' due-date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthContr() As Date
            Get
                Return Me.dthContrField
            End Get
            Set
                Me.dthContrField = value
                Me.RaisePropertyChanged("dthContr")
            End Set
        End Property
        
        ''' <summary>
        ''' Governs whether dthContr is written, and is set to True when dthContr is read from a
        ''' response.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContrSpecified() As Boolean
            Get
                Return Me.dthContrFieldSpecified
            End Get
            Set
                Me.dthContrFieldSpecified = value
                Me.RaisePropertyChanged("dthContrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 12, following the same flag rules as the other Dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dthInc() As Date
            Get
                Return Me.dthIncField
            End Get
            Set
                Me.dthIncField = value
                Me.RaisePropertyChanged("dthInc")
            End Set
        End Property
        
        ''' <summary>
        ''' A caller filling dthInc must also set this, or the date never leaves the process.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIncSpecified() As Boolean
            Get
                Return Me.dthIncFieldSpecified
            End Get
            Set
                Me.dthIncFieldSpecified = value
                Me.RaisePropertyChanged("dthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 13. Its Specified flag works the same as the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthLibCred() As Date
            Get
                Return Me.dthLibCredField
            End Get
            Set
                Me.dthLibCredField = value
                Me.RaisePropertyChanged("dthLibCred")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so dthLibCred is omitted until this is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLibCredSpecified() As Boolean
            Get
                Return Me.dthLibCredFieldSpecified
            End Get
            Set
                Me.dthLibCredFieldSpecified = value
                Me.RaisePropertyChanged("dthLibCredSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 14. No member here derives it from another field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthTransInc() As Date
            Get
                Return Me.dthTransIncField
            End Get
            Set
                Me.dthTransIncField = value
                Me.RaisePropertyChanged("dthTransInc")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, True means a dthTransInc element was present in the response, even if it
        ''' carried Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthTransIncSpecified() As Boolean
            Get
                Return Me.dthTransIncFieldSpecified
            End Get
            Set
                Me.dthTransIncFieldSpecified = value
                Me.RaisePropertyChanged("dthTransIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 15. Nothing here links it to qtdParc or dthVctoUltpc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthVcto1parc() As Date
            Get
                Return Me.dthVcto1parcField
            End Get
            Set
                Me.dthVcto1parcField = value
                Me.RaisePropertyChanged("dthVcto1parc")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls the presence of dthVcto1parc in the XML, as the other Date flags do.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVcto1parcSpecified() As Boolean
            Get
                Return Me.dthVcto1parcFieldSpecified
            End Get
            Set
                Me.dthVcto1parcFieldSpecified = value
                Me.RaisePropertyChanged("dthVcto1parcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date member at Order 16, the last Date in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthVctoUltpc() As Date
            Get
                Return Me.dthVctoUltpcField
            End Get
            Set
                Me.dthVctoUltpcField = value
                Me.RaisePropertyChanged("dthVctoUltpc")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set alongside dthVctoUltpc for the date to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVctoUltpcSpecified() As Boolean
            Get
                Return Me.dthVctoUltpcFieldSpecified
            End Get
            Set
                Me.dthVctoUltpcFieldSpecified = value
                Me.RaisePropertyChanged("dthVctoUltpcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the whole object raises a notification here. Changes made to members of the
        ''' enderecoED already assigned do not pass through this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property enderecoAgED() As enderecoED
            Get
                Return Me.enderecoAgEDField
            End Get
            Set
                Me.enderecoAgEDField = value
                Me.RaisePropertyChanged("enderecoAgED")
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as enderecoAgED at the next Order. The two are stored and serialized
        ''' separately, with no shared state.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property enderecoFinED() As enderecoED
            Get
                Return Me.enderecoFinEDField
            End Get
            Set
                Me.enderecoFinEDField = value
                Me.RaisePropertyChanged("enderecoFinED")
            End Set
        End Property
        
        ''' <summary>
        ''' String member at Order 19. Its contents are passed through as given, with no parsing or
        ''' format check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indices() As String
            Get
                Return Me.indicesField
            End Get
            Set
                Me.indicesField = value
                Me.RaisePropertyChanged("indices")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested municipioED element. It is set and serialized independently of codMunicLibCred
        ''' and ufLibCred, so callers must keep them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property municipioLibCredito() As municipioED
            Get
                Return Me.municipioLibCreditoField
            End Get
            Set
                Me.municipioLibCreditoField = value
                Me.RaisePropertyChanged("municipioLibCredito")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 21, written only when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nomeAg() As String
            Get
                Return Me.nomeAgField
            End Get
            Set
                Me.nomeAgField = value
                Me.RaisePropertyChanged("nomeAg")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 22, mirroring nomeAg among the Fin-suffixed members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nomeFin() As String
            Get
                Return Me.nomeFinField
            End Get
            Set
                Me.nomeFinField = value
                Me.RaisePropertyChanged("nomeFin")
            End Set
        End Property
        
        ''' <summary>
        ''' String member, so any formatting such as leading zeros is kept as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroAdtvContr() As String
            Get
                Return Me.nroAdtvContrField
            End Get
            Set
                Me.nroAdtvContrField = value
                Me.RaisePropertyChanged("nroAdtvContr")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 24. Unlike nroIntContrato, it is text and has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroContr() As String
            Get
                Return Me.nroContrField
            End Get
            Set
                Me.nroContrField = value
                Me.RaisePropertyChanged("nroContr")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 25, sent only when nroCotaConsSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroCotaCons() As Long
            Get
                Return Me.nroCotaConsField
            End Get
            Set
                Me.nroCotaConsField = value
                Me.RaisePropertyChanged("nroCotaCons")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with nroCotaCons. Leaving it False keeps a 0 from being sent as if it were a real
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCotaConsSpecified() As Boolean
            Get
                Return Me.nroCotaConsFieldSpecified
            End Get
            Set
                Me.nroCotaConsFieldSpecified = value
                Me.RaisePropertyChanged("nroCotaConsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 26, kept as text even though nroCotaCons beside it is a Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroGrpCons() As String
            Get
                Return Me.nroGrpConsField
            End Get
            Set
                Me.nroGrpConsField = value
                Me.RaisePropertyChanged("nroGrpCons")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 27. This class does not check or generate the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntContrato() As Long
            Get
                Return Me.nroIntContratoField
            End Get
            Set
                Me.nroIntContratoField = value
                Me.RaisePropertyChanged("nroIntContrato")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for nroIntContrato to be written. It is set to True on reading when the
        ''' element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContratoSpecified() As Boolean
            Get
                Return Me.nroIntContratoFieldSpecified
            End Get
            Set
                Me.nroIntContratoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntContratoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 28, following the same flag pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntDocumento() As Long
            Get
                Return Me.nroIntDocumentoField
            End Get
            Set
                Me.nroIntDocumentoField = value
                Me.RaisePropertyChanged("nroIntDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntDocumentoFieldSpecified
            End Get
            Set
                Me.nroIntDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 29. It is independent of the nested enderecoAgED; nothing here
        ''' syncs the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntEnderAg() As Long
            Get
                Return Me.nroIntEnderAgField
            End Get
            Set
                Me.nroIntEnderAgField = value
                Me.RaisePropertyChanged("nroIntEnderAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEnderAgSpecified() As Boolean
            Get
                Return Me.nroIntEnderAgFieldSpecified
            End Get
            Set
                Me.nroIntEnderAgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEnderAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 30, the Fin counterpart of nroIntEnderAg, also unsynced with
        ''' enderecoFinED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntEnderFin() As Long
            Get
                Return Me.nroIntEnderFinField
            End Get
            Set
                Me.nroIntEnderFinField = value
                Me.RaisePropertyChanged("nroIntEnderFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEnderFinSpecified() As Boolean
            Get
                Return Me.nroIntEnderFinFieldSpecified
            End Get
            Set
                Me.nroIntEnderFinFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEnderFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 31, stored as given with no uniqueness check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntHistorico() As Long
            Get
                Return Me.nroIntHistoricoField
            End Get
            Set
                Me.nroIntHistoricoField = value
                Me.RaisePropertyChanged("nroIntHistorico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntHistoricoSpecified() As Boolean
            Get
                Return Me.nroIntHistoricoFieldSpecified
            End Get
            Set
                Me.nroIntHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntHistoricoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 32. Its presence flag works independently of tpRestr's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroRestr() As Long
            Get
                Return Me.nroRestrField
            End Get
            Set
                Me.nroRestrField = value
                Me.RaisePropertyChanged("nroRestr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSpecified() As Boolean
            Get
                Return Me.nroRestrFieldSpecified
            End Get
            Set
                Me.nroRestrFieldSpecified = value
                Me.RaisePropertyChanged("nroRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 33, free text passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property penalidade() As String
            Get
                Return Me.penalidadeField
            End Get
            Set
                Me.penalidadeField = value
                Me.RaisePropertyChanged("penalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 35. It is serialized independently of ufPlaca, which follows much later
        ''' at Order 47.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 36. Only its Specified flag decides whether it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property pointer() As Long
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set
                Me.pointerFieldSpecified = value
                Me.RaisePropertyChanged("pointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here ties qtdParc to dthVcto1parc, dthVctoUltpc or vlrParcela. Any consistency
        ''' among them is up to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property qtdParc() As Long
            Get
                Return Me.qtdParcField
            End Get
            Set
                Me.qtdParcField = value
                Me.RaisePropertyChanged("qtdParc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdParcSpecified() As Boolean
            Get
                Return Me.qtdParcFieldSpecified
            End Get
            Set
                Me.qtdParcFieldSpecified = value
                Me.RaisePropertyChanged("qtdParcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 38. Like cpfCnpjFin, any leading zeros are lost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property telefoneAg() As Long
            Get
                Return Me.telefoneAgField
            End Get
            Set
                Me.telefoneAgField = value
                Me.RaisePropertyChanged("telefoneAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneAgSpecified() As Boolean
            Get
                Return Me.telefoneAgFieldSpecified
            End Get
            Set
                Me.telefoneAgFieldSpecified = value
                Me.RaisePropertyChanged("telefoneAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long member at Order 39, paired with dddFin by name only; no code joins the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property telefoneFin() As Long
            Get
                Return Me.telefoneFinField
            End Get
            Set
                Me.telefoneFinField = value
                Me.RaisePropertyChanged("telefoneFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneFinSpecified() As Boolean
            Get
                Return Me.telefoneFinFieldSpecified
            End Get
            Set
                Me.telefoneFinFieldSpecified = value
                Me.RaisePropertyChanged("telefoneFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 40, stored and written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tpOperacao() As String
            Get
                Return Me.tpOperacaoField
            End Get
            Set
                Me.tpOperacaoField = value
                Me.RaisePropertyChanged("tpOperacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer rather than Long, so it is limited to the 32-bit range and maps to xs:int.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tpRestr() As Integer
            Get
                Return Me.tpRestrField
            End Get
            Set
                Me.tpRestrField = value
                Me.RaisePropertyChanged("tpRestr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRestrSpecified() As Boolean
            Get
                Return Me.tpRestrFieldSpecified
            End Get
            Set
                Me.tpRestrFieldSpecified = value
                Me.RaisePropertyChanged("tpRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 42. No conversion links it to txJuroMes; both are stored exactly as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property txJuroAno() As Double
            Get
                Return Me.txJuroAnoField
            End Get
            Set
                Me.txJuroAnoField = value
                Me.RaisePropertyChanged("txJuroAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txJuroAnoSpecified() As Boolean
            Get
                Return Me.txJuroAnoFieldSpecified
            End Get
            Set
                Me.txJuroAnoFieldSpecified = value
                Me.RaisePropertyChanged("txJuroAnoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 43, written in invariant numeric form like the other Doubles.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property txJuroMes() As Double
            Get
                Return Me.txJuroMesField
            End Get
            Set
                Me.txJuroMesField = value
                Me.RaisePropertyChanged("txJuroMes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txJuroMesSpecified() As Boolean
            Get
                Return Me.txJuroMesFieldSpecified
            End Get
            Set
                Me.txJuroMesFieldSpecified = value
                Me.RaisePropertyChanged("txJuroMesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 44, subject to the same Specified rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property txMora() As Double
            Get
                Return Me.txMoraField
            End Get
            Set
                Me.txMoraField = value
                Me.RaisePropertyChanged("txMora")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txMoraSpecified() As Boolean
            Get
                Return Me.txMoraFieldSpecified
            End Get
            Set
                Me.txMoraFieldSpecified = value
                Me.RaisePropertyChanged("txMoraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 45. It is stored with no range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property txMulta() As Double
            Get
                Return Me.txMultaField
            End Get
            Set
                Me.txMultaField = value
                Me.RaisePropertyChanged("txMulta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txMultaSpecified() As Boolean
            Get
                Return Me.txMultaFieldSpecified
            End Get
            Set
                Me.txMultaFieldSpecified = value
                Me.RaisePropertyChanged("txMultaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 46, unchecked against municipioLibCredito.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property ufLibCred() As String
            Get
                Return Me.ufLibCredField
            End Get
            Set
                Me.ufLibCredField = value
                Me.RaisePropertyChanged("ufLibCred")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 48. Nothing here computes it from vlrParcela and qtdParc or checks it
        ''' against them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property vlrFinanciado() As Double
            Get
                Return Me.vlrFinanciadoField
            End Get
            Set
                Me.vlrFinanciadoField = value
                Me.RaisePropertyChanged("vlrFinanciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrFinanciadoSpecified() As Boolean
            Get
                Return Me.vlrFinanciadoFieldSpecified
            End Get
            Set
                Me.vlrFinanciadoFieldSpecified = value
                Me.RaisePropertyChanged("vlrFinanciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 49, sent only when vlrIofSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property vlrIof() As Double
            Get
                Return Me.vlrIofField
            End Get
            Set
                Me.vlrIofField = value
                Me.RaisePropertyChanged("vlrIof")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrIofSpecified() As Boolean
            Get
                Return Me.vlrIofFieldSpecified
            End Get
            Set
                Me.vlrIofFieldSpecified = value
                Me.RaisePropertyChanged("vlrIofSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double at Order 50. It is independent of vlrFinanciado and qtdParc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property vlrParcela() As Double
            Get
                Return Me.vlrParcelaField
            End Get
            Set
                Me.vlrParcelaField = value
                Me.RaisePropertyChanged("vlrParcela")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrParcelaSpecified() As Boolean
            Get
                Return Me.vlrParcelaFieldSpecified
            End Get
            Set
                Me.vlrParcelaFieldSpecified = value
                Me.RaisePropertyChanged("vlrParcelaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order value, 51. A property added after it needs 52 or a renumbering that keeps
        ''' every value distinct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property vlrTxContr() As Double
            Get
                Return Me.vlrTxContrField
            End Get
            Set
                Me.vlrTxContrField = value
                Me.RaisePropertyChanged("vlrTxContr")
            End Set
        End Property
        
        ''' <summary>
        ''' Last companion flag. No member of this class clears any of these flags, so a reused
        ''' instance keeps them from its earlier use until callers reset them.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrTxContrSpecified() As Boolean
            Get
                Return Me.vlrTxContrFieldSpecified
            End Get
            Set
                Me.vlrTxContrFieldSpecified = value
                Me.RaisePropertyChanged("vlrTxContrSpecified")
            End Set
        End Property
    End Class
End Namespace
