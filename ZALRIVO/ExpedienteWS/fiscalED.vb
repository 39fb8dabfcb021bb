' Defines XML-serializable data classes bound to one web-service namespace: fiscalED holds an
' array of afastamentoFiscalED entries, and each entry can carry a motivoAfastamentoFiscalED.
' Alongside these sit a standalone motivoDevolExpedienteED and a
' devolverExpedienteCoordenadorResponse with no data members. Each class keeps its data in private
' fields and exposes it through properties. Their XmlElement attributes fix the element name, the
' unqualified form and the position XmlSerializer uses. Value-type members are paired with an
' XmlIgnore'd Specified flag that decides whether the element is written and records whether it
' was read. Every setter stores the value and then raises PropertyChanged with the property's
' name, even when the new value equals the old one.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS

    ''' <summary>
    ''' Top-level record of this file, with elements in Order 0 to 15: the afastamentoFiscalList
    ''' entries come first and the five totDistribExpTipo counters come last. GeneratedCode,
    ''' DebuggerStepThrough and DesignerCategory("code") only affect tooling: the debugger steps
    ''' over these members and designers open the file as code. XmlType binds the type to the
    ''' namespace shown when it is serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class fiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing array for afastamentoFiscalList; it stays Nothing until a caller or the
        ''' deserializer assigns it, so code that reads it must check before indexing or looping.
        ''' </summary>
        Private afastamentoFiscalListField() As afastamentoFiscalED

        ''' <summary>
        ''' Backing value written only when codOperSCAFieldSpecified is True; without that flag, the
        ''' default 0 and a real 0 cannot be told apart after a round trip.
        ''' </summary>
        Private codOperSCAField As Long

        ''' <summary>
        ''' XmlSerializer sets this to True when it reads the matching element, and consults it
        ''' before writing; assigning codOperSCA never changes it.
        ''' </summary>
        Private codOperSCAFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a Long, so the value has no leading zeros; a number received as 00012 is stored
        ''' and written back as 12.
        ''' </summary>
        Private cpfFiscalField As Long

        Private cpfFiscalFieldSpecified As Boolean

        ''' <summary>
        ''' Reference member with no Specified flag: XmlSerializer omits the element when it is
        ''' Nothing, because this member is not marked IsNullable.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String members also need no flag: Nothing produces no element, while an empty string
        ''' produces an empty element and reads back as an empty string.
        ''' </summary>
        Private emailField As String

        Private nomeFiscalField As String

        ''' <summary>
        ''' Numeric storage means separators such as spaces or dashes cannot be carried; only the
        ''' digits survive as a Long value.
        ''' </summary>
        Private nroCelularField As Long

        Private nroCelularFieldSpecified As Boolean

        ''' <summary>
        ''' Integer range applies: an incoming value above 2147483647 makes deserialization throw
        ''' rather than wrap around.
        ''' </summary>
        Private nroIntFiscalField As Integer

        Private nroIntFiscalFieldSpecified As Boolean

        Private nroMatriculaIdField As Long

        Private nroMatriculaIdFieldSpecified As Boolean

        Private seqAtuField As Integer

        Private seqAtuFieldSpecified As Boolean

        Private siglaClienteSCAField As String

        ''' <summary>
        ''' The five totDistribExpTipo counters each pair an Integer with its own Specified flag, so
        ''' each one can be present or absent independently of the others.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer

        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean

        Private totDistribExpTipoDenunciaField As Integer

        Private totDistribExpTipoDenunciaFieldSpecified As Boolean

        Private totDistribExpTipoFiscalComplemField As Integer

        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean

        Private totDistribExpTipoPendenciaField As Integer

        Private totDistribExpTipoPendenciaFieldSpecified As Boolean

        Private totDistribExpTipoTotGeralField As Integer

        Private totDistribExpTipoTotGeralFieldSpecified As Boolean

        ''' <summary>
        ''' Because the array carries XmlElement rather than XmlArray, entries are written as
        ''' repeated sibling elements named afastamentoFiscalList with no wrapping element.
        ''' IsNullable:=true makes a Nothing entry inside the array appear as an element marked
        ''' xsi:nil. Example: an array of two entries gives two consecutive afastamentoFiscalList
        ''' elements at the head of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("afastamentoFiscalList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentoFiscalList() As afastamentoFiscalED()
            Get
                ' Returns the stored array reference, so changes a caller makes to its entries
                ' raise no PropertyChanged; only assigning a whole new array through the setter is
                ' announced.
                Return Me.afastamentoFiscalListField
            End Get
            Set
                Me.afastamentoFiscalListField = value
                ' The string must match the property name exactly; renaming the property without
                ' updating it leaves bound views listening for a name that is never raised.
                Me.RaisePropertyChanged("afastamentoFiscalList")
            End Set
        End Property

        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires Order on every element-mapped member
        ''' of the class and throws when the serializer is built otherwise, so a new property needs
        ''' its own unique Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSCA() As Long
            Get
                Return Me.codOperSCAField
            End Get
            Set
                ' Storing the value does not set codOperSCASpecified, so the element is still left
                ' out of the output until that flag is also set to True.
                Me.codOperSCAField = value
                Me.RaisePropertyChanged("codOperSCA")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer links it to codOperSCA by the
        ''' name plus the suffix Specified, so both names must change together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSCASpecified() As Boolean
            Get
                Return Me.codOperSCAFieldSpecified
            End Get
            Set
                Me.codOperSCAFieldSpecified = value
                ' The flag raises its own notification, so setting a value and then its flag fires
                ' two separate PropertyChanged events.
                Me.RaisePropertyChanged("codOperSCASpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: while cpfFiscalSpecified is False, no element is written whatever cpfFiscal
        ''' holds. After setting cpfFiscal to 0 and the flag to True, an element containing 0 is
        ''' written. On reading, a missing element leaves the property at 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfFiscal() As Long
            Get
                Return Me.cpfFiscalField
            End Get
            Set
                Me.cpfFiscalField = value
                Me.RaisePropertyChanged("cpfFiscal")
            End Set
        End Property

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

        ''' <summary>
        ''' Nested sessionED element; Nothing produces no element. The other three data classes here
        ''' start with a member of the same name and type, and each instance holds its own
        ''' reference.
        ''' </summary>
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

        ''' <summary>
        ''' No check is made on the content; any string is stored and serialized exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property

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

        ''' <summary>
        ''' Serialized as xs:long, so the element text must be a plain integer; anything else in the
        ''' incoming XML makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroCelular() As Long
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property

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

        ''' <summary>
        ''' afastamentoFiscalED has a member with the same element name; the two are independent,
        ''' and nothing here keeps them equal.
        ''' </summary>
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

        ''' <summary>
        ''' Same pattern as the other Integer members: the element is written only while
        ''' seqAtuSpecified is True.
        ''' </summary>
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
        ''' Reference-typed member placed among value-type members; absence is shown by Nothing
        ''' rather than by a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property siglaClienteSCA() As String
            Get
                Return Me.siglaClienteSCAField
            End Get
            Set
                Me.siglaClienteSCAField = value
                Me.RaisePropertyChanged("siglaClienteSCA")
            End Set
        End Property

        ''' <summary>
        ''' Order 11 to 15 keep the counters at a fixed tail of the sequence; inserting a member
        ''' among them means renumbering every later Order value.
        ''' </summary>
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
        ''' Stored exactly as assigned; it is not recalculated from, or checked against, the other
        ''' four counters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        ''' With no handler attached, RaiseEvent does nothing, so setters also work on instances
        ''' that the deserializer fills before any binding exists.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Creates new event arguments on every call and runs handlers synchronously on the calling
        ''' thread; a slow handler therefore slows every setter, including the assignments
        ''' XmlSerializer makes while reading.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Entry type for fiscalED.afastamentoFiscalList, with elements in Order 0 to 8: a sessionED,
    ''' two Date values with Specified flags, a nested motivoAfastamentoFiscalED, a string and three
    ''' Integer keys, followed by an SByte.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class afastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date is a value type, so absence can only be shown through dthFimFieldSpecified; without
        ''' the flag, the type's default value could not be told apart from one that was actually
        ''' sent.
        ''' </summary>
        Private dthFimField As Date

        Private dthFimFieldSpecified As Boolean

        Private dthInicioField As Date

        Private dthInicioFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a full nested object, not just its key; nothing keeps its nroIntMotAfastFiscal in
        ''' step with the nroIntMotAfastFiscal member of this class.
        ''' </summary>
        Private motivoAfastamentoFiscalEDField As motivoAfastamentoFiscalED

        Private motivoCancelamentoField As String

        Private nroIntAfastFiscalField As Integer

        Private nroIntAfastFiscalFieldSpecified As Boolean

        Private nroIntFiscalField As Integer

        Private nroIntFiscalFieldSpecified As Boolean

        Private nroIntMotAfastFiscalField As Integer

        Private nroIntMotAfastFiscalFieldSpecified As Boolean

        ''' <summary>
        ''' SByte is signed and one byte wide, so only values from -128 to 127 fit.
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

        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime. The value's Kind decides whether a time-zone
        ''' offset is included, so values compared across systems should share the same Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFim() As Date
            Get
                Return Me.dthFimField
            End Get
            Set
                Me.dthFimField = value
                Me.RaisePropertyChanged("dthFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSpecified() As Boolean
            Get
                Return Me.dthFimFieldSpecified
            End Get
            Set
                Me.dthFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks how dthInicio relates to dthFim, or that both flags are set
        ''' together; either date can be sent alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property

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

        ''' <summary>
        ''' The element name comes from the property, which has the same name as its type; a Nothing
        ''' value produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoAfastamentoFiscalED() As motivoAfastamentoFiscalED
            Get
                Return Me.motivoAfastamentoFiscalEDField
            End Get
            Set
                Me.motivoAfastamentoFiscalEDField = value
                Me.RaisePropertyChanged("motivoAfastamentoFiscalED")
            End Set
        End Property

        ''' <summary>
        ''' Free text with no flag: Nothing omits the element, and any string is kept as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motivoCancelamento() As String
            Get
                Return Me.motivoCancelamentoField
            End Get
            Set
                Me.motivoCancelamentoField = value
                Me.RaisePropertyChanged("motivoCancelamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAfastFiscal() As Integer
            Get
                Return Me.nroIntAfastFiscalField
            End Get
            Set
                Me.nroIntAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntAfastFiscal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAfastFiscalSpecified")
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Maps to xs:byte, so an incoming value outside -128 to 127 makes deserialization throw
        ''' instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Nested in afastamentoFiscalED, with elements in Order 0 to 4. Only the Integer key has a
    ''' Specified flag; every other member is a reference type, and its absence shows as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class motivoAfastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private descricaoObrigaDthFimField As String

        ''' <summary>
        ''' Kept as a String rather than a Boolean; any text received is stored unchanged, and code
        ''' that reads it decides how its values are interpreted.
        ''' </summary>
        Private indObrigaDthFimField As String

        Private nroIntMotAfastFiscalField As Integer

        Private nroIntMotAfastFiscalFieldSpecified As Boolean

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

        ''' <summary>
        ''' A Nothing description omits the element, so readers may get Nothing here rather than an
        ''' empty string.
        ''' </summary>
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
        Public Property descricaoObrigaDthFim() As String
            Get
                Return Me.descricaoObrigaDthFimField
            End Get
            Set
                Me.descricaoObrigaDthFimField = value
                Me.RaisePropertyChanged("descricaoObrigaDthFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indObrigaDthFim() As String
            Get
                Return Me.indObrigaDthFimField
            End Get
            Set
                Me.indObrigaDthFimField = value
                Me.RaisePropertyChanged("indObrigaDthFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Not referenced by the other classes in this file. It follows the same pattern: a sessionED,
    ''' a description, and an Integer key paired with a Specified flag, in Order 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class motivoDevolExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nroIntMotDevolExpedienteField As Integer

        Private nroIntMotDevolExpedienteFieldSpecified As Boolean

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
        ''' Written only while nroIntMotDevolExpedienteSpecified is True; a key of 0 with the flag
        ''' False is indistinguishable from no key at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, so it serializes to an empty element. Its PropertyChanged event
    ''' satisfies INotifyPropertyChanged, but there is no property state here for handlers to
    ''' observe.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class devolverExpedienteCoordenadorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
