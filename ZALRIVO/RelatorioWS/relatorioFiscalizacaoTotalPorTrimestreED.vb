' Defines three XML-serializable records that a web service exchanges as report rows: one keyed by
' codRegiao with a grand total and four quarter totals, one keyed by the Short codRegional with
' the same totals, and one keyed by codRegional with emAndamento, fiscalizados, porFiscalizar and
' total counts. Every property setter writes its private field and then calls
' RaisePropertyChanged, so any bound listener hears about every assignment. Each value-type
' element has a companion Specified flag that XmlSerializer reads on output and sets on input, and
' a caller must set that flag alongside the value. Option Strict Off lets implicit narrowing
' conversions compile, which matters when an Integer is assigned to the Short codes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RelatorioWS

    ''' <summary>
    ''' XmlType places the type in the service namespace, while Form Unqualified on each element
    ''' writes children without a namespace prefix. DebuggerStepThrough makes the debugger step over
    ''' these trivial accessors, and DesignerCategory "code" keeps the designer from opening the
    ''' class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoTotalPorTrimestreRegiaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the region code. Its default is 0, and that is what is returned whenever the
        ''' element was absent from incoming XML.
        ''' </summary>
        Private codRegiaoField As Integer

        ''' <summary>
        ''' Pairs with codRegiaoField: False means "no value", so the serializer omits the codRegiao
        ''' element on output. On input it becomes True only when the element was present, which
        ''' separates a real code 0 from a missing one.
        ''' </summary>
        Private codRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Reference type, so it has no Specified flag; the serializer omits the element when this
        ''' is Nothing and leaves it Nothing when the element is missing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoRegiaoField As String

        ''' <summary>
        ''' Strings, like dadosSessao, rely on Nothing rather than a flag to mean "absent".
        ''' </summary>
        Private municipioCredenciadoField As String

        Private municipioSedeField As String

        ''' <summary>
        ''' Grand total for the row; nothing here computes it from the four quarter fields, so
        ''' whoever fills the object must keep them consistent if that is required.
        ''' </summary>
        Private totalField As Integer

        Private totalFieldSpecified As Boolean

        ''' <summary>
        ''' The four quarter totals each carry their own Specified flag, so any subset of quarters
        ''' can be sent. For example, with totalTrimestre3 = 0 and its flag False, the third quarter
        ''' is omitted entirely rather than sent as zero.
        ''' </summary>
        Private totalTrimestre1Field As Integer

        Private totalTrimestre1FieldSpecified As Boolean

        Private totalTrimestre2Field As Integer

        Private totalTrimestre2FieldSpecified As Boolean

        Private totalTrimestre3Field As Integer

        Private totalTrimestre3FieldSpecified As Boolean

        Private totalTrimestre4Field As Integer

        Private totalTrimestre4FieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes the position of each element in the XML sequence (0 to 9 in this class). If
        ''' a new serialized property is added, it also needs an Order, or XmlSerializer rejects the
        ''' type when it builds its serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codRegiao() As Integer
            Get
                Return Me.codRegiaoField
            End Get
            Set(value As Integer)
                Me.codRegiaoField = value
                ' Raised unconditionally, even when the new value equals the old one, so listeners
                ' may receive repeated notifications.
                Me.RaisePropertyChanged("codRegiao")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer still finds it through the
        ''' name pattern "&lt;property&gt;Specified" and uses it to decide whether codRegiao is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegiaoSpecified() As Boolean
            Get
                Return Me.codRegiaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting codRegiao does not touch this flag. Setting codRegiao = 12 while leaving
                ' this False sends no codRegiao element at all.
                Me.codRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element 1 carries the sessionED object nested in this row; its own contents are
        ''' serialized by that type's attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing descricaoRegiao produces no element, while an empty string produces an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoRegiao() As String
            Get
                Return Me.descricaoRegiaoField
            End Get
            Set(value As String)
                Me.descricaoRegiaoField = value
                Me.RaisePropertyChanged("descricaoRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property municipioCredenciado() As String
            Get
                Return Me.municipioCredenciadoField
            End Get
            Set(value As String)
                Me.municipioCredenciadoField = value
                Me.RaisePropertyChanged("municipioCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipioSede() As String
            Get
                Return Me.municipioSedeField
            End Get
            Set(value As String)
                Me.municipioSedeField = value
                Me.RaisePropertyChanged("municipioSede")
            End Set
        End Property

        ''' <summary>
        ''' The serialized value is only written when totalSpecified is True. After deserialization,
        ''' a total of 0 with totalSpecified False means the service sent no total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set(value As Integer)
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True by the producer before serializing, or the total above is dropped from
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalFieldSpecified = value
                Me.RaisePropertyChanged("totalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' First of four quarter totals at Orders 6 through 9; each one follows the same value/flag
        ''' rule as total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totalTrimestre1() As Integer
            Get
                Return Me.totalTrimestre1Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre1Field = value
                Me.RaisePropertyChanged("totalTrimestre1")
            End Set
        End Property

        ''' <summary>
        ''' Controls totalTrimestre1 only. Flags are independent, so totalTrimestre1Specified True
        ''' and totalTrimestre2Specified False writes the first quarter and skips the second.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre1Specified() As Boolean
            Get
                Return Me.totalTrimestre1FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre1FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre1Specified")
            End Set
        End Property

        ''' <summary>
        ''' Second quarter total, written at Order 7 between the first and third quarters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totalTrimestre2() As Integer
            Get
                Return Me.totalTrimestre2Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre2Field = value
                Me.RaisePropertyChanged("totalTrimestre2")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre2Specified() As Boolean
            Get
                Return Me.totalTrimestre2FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre2FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre2Specified")
            End Set
        End Property

        ''' <summary>
        ''' Third quarter total, written at Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totalTrimestre3() As Integer
            Get
                Return Me.totalTrimestre3Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre3Field = value
                Me.RaisePropertyChanged("totalTrimestre3")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre3Specified() As Boolean
            Get
                Return Me.totalTrimestre3FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre3FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre3Specified")
            End Set
        End Property

        ''' <summary>
        ''' Fourth quarter total, the last element of this type (Order 9).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totalTrimestre4() As Integer
            Get
                Return Me.totalTrimestre4Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre4Field = value
                Me.RaisePropertyChanged("totalTrimestre4")
            End Set
        End Property

        ''' <summary>
        ''' Same rule as the other Specified flags: False omits totalTrimestre4, and True writes
        ''' even a value of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre4Specified() As Boolean
            Get
                Return Me.totalTrimestre4FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre4FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre4Specified")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged. Handlers receive the sender and the property name,
        ''' including the names of the Specified flags, so a listener that filters by name should
        ''' expect both.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications with the same argument shape.
        ''' RaiseEvent with no subscribers does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on every set; the name passed is a
            ' literal string and must match the property name for binding to react.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Same shape as the region record, but keyed by a Short regional code and naming a
    ''' municipality. Its quarter and total elements sit one position earlier in the Order sequence
    ''' because there is one fewer string element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoTotalPorTrimestreED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short range is -32768 to 32767. With Option Strict Off, assigning an Integer outside
        ''' that range compiles but fails at run time with an overflow under the default integer
        ''' checks, and XmlSerializer likewise fails to read an out-of-range value.
        ''' </summary>
        Private codRegionalField As Short

        ''' <summary>
        ''' Must be True for codRegional to appear in outgoing XML; incoming XML without the element
        ''' leaves codRegional 0 and this False.
        ''' </summary>
        Private codRegionalFieldSpecified As Boolean

        ''' <summary>
        ''' Reference to the nested session data, omitted from XML when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private municipioSedeRegionalField As String

        Private nomeMunicipioField As String

        Private totalField As Integer

        Private totalFieldSpecified As Boolean

        Private totalTrimestre1Field As Integer

        Private totalTrimestre1FieldSpecified As Boolean

        Private totalTrimestre2Field As Integer

        Private totalTrimestre2FieldSpecified As Boolean

        Private totalTrimestre3Field As Integer

        Private totalTrimestre3FieldSpecified As Boolean

        Private totalTrimestre4Field As Integer

        Private totalTrimestre4FieldSpecified As Boolean

        ''' <summary>
        ''' Element 0 of this type; the sequence continues with dadosSessao, municipioSedeRegional,
        ''' nomeMunicipio, total and then the four quarters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set(value As Short)
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property

        ''' <summary>
        ''' Flag for the Short code, following the same presence rule as the Integer flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Plain string element with no flag: Nothing means absent, and any other value, including
        ''' an empty string, is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property municipioSedeRegional() As String
            Get
                Return Me.municipioSedeRegionalField
            End Get
            Set(value As String)
                Me.municipioSedeRegionalField = value
                Me.RaisePropertyChanged("municipioSedeRegional")
            End Set
        End Property

        ''' <summary>
        ''' Element 3; like municipioSedeRegional, it relies on Nothing to mean absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set(value As String)
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        ''' <summary>
        ''' Total at Order 4 here versus Order 5 in the region class, so the two types do not share
        ''' an element layout even though the property names match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set(value As Integer)
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property

        ''' <summary>
        ''' Controls whether total is written, independently of the quarter flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalFieldSpecified = value
                Me.RaisePropertyChanged("totalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Quarter totals occupy Orders 5 through 8 in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totalTrimestre1() As Integer
            Get
                Return Me.totalTrimestre1Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre1Field = value
                Me.RaisePropertyChanged("totalTrimestre1")
            End Set
        End Property

        ''' <summary>
        ''' Each quarter flag must be managed separately; setting totalSpecified does not imply any
        ''' quarter is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre1Specified() As Boolean
            Get
                Return Me.totalTrimestre1FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre1FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre1Specified")
            End Set
        End Property

        ''' <summary>
        ''' Second quarter total, at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totalTrimestre2() As Integer
            Get
                Return Me.totalTrimestre2Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre2Field = value
                Me.RaisePropertyChanged("totalTrimestre2")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre2Specified() As Boolean
            Get
                Return Me.totalTrimestre2FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre2FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre2Specified")
            End Set
        End Property

        ''' <summary>
        ''' Third quarter total, at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totalTrimestre3() As Integer
            Get
                Return Me.totalTrimestre3Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre3Field = value
                Me.RaisePropertyChanged("totalTrimestre3")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre3Specified() As Boolean
            Get
                Return Me.totalTrimestre3FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre3FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre3Specified")
            End Set
        End Property

        ''' <summary>
        ''' Fourth quarter total, the last element at Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totalTrimestre4() As Integer
            Get
                Return Me.totalTrimestre4Field
            End Get
            Set(value As Integer)
                Me.totalTrimestre4Field = value
                Me.RaisePropertyChanged("totalTrimestre4")
            End Set
        End Property

        ''' <summary>
        ''' A False flag here leaves totalTrimestre4 out of the XML even if it holds a nonzero
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalTrimestre4Specified() As Boolean
            Get
                Return Me.totalTrimestre4FieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalTrimestre4FieldSpecified = value
                Me.RaisePropertyChanged("totalTrimestre4Specified")
            End Set
        End Property

        ''' <summary>
        ''' Separate event per instance; each class declares its own, so listeners attach to each
        ''' row object individually.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as in the other two classes: it takes the property name and
        ''' raises PropertyChanged with it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Status breakdown per regional code: counts under emAndamento, fiscalizados and
    ''' porFiscalizar, plus total. Nothing in the class enforces any relation between the four
    ''' counts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoPorRegionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Regional code as Short, with the same range and conversion limits as in the quarterly
        ''' regional record.
        ''' </summary>
        Private codRegionalField As Short

        Private codRegionalFieldSpecified As Boolean

        ''' <summary>
        ''' Nested session data at Order 1, omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Count with its own Specified flag; 0 with the flag False means "not sent", while 0 with
        ''' the flag True means a real zero.
        ''' </summary>
        Private emAndamentoField As Integer

        Private emAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' Second count in the breakdown, following the same value/flag pairing.
        ''' </summary>
        Private fiscalizadosField As Integer

        Private fiscalizadosFieldSpecified As Boolean

        Private municipioSedeRegionalField As String

        Private nomeMunicipioField As String

        ''' <summary>
        ''' Third count; its element comes after the two string elements in the Order sequence.
        ''' </summary>
        Private porFiscalizarField As Integer

        Private porFiscalizarFieldSpecified As Boolean

        ''' <summary>
        ''' Total count for the row, written last at Order 7.
        ''' </summary>
        Private totalField As Integer

        Private totalFieldSpecified As Boolean

        ''' <summary>
        ''' Orders run from 0 to 7 in this type, with the two strings at 4 and 5 sitting between the
        ''' counts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set(value As Short)
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property

        ''' <summary>
        ''' Governs whether codRegional is written, exactly as in the quarterly regional record.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Element 2, placed directly after dadosSessao and before fiscalizados.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property emAndamento() As Integer
            Get
                Return Me.emAndamentoField
            End Get
            Set(value As Integer)
                Me.emAndamentoField = value
                Me.RaisePropertyChanged("emAndamento")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for emAndamento to be serialized; after deserialization it reports whether
        ''' the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emAndamentoSpecified() As Boolean
            Get
                Return Me.emAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.emAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("emAndamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalizados() As Integer
            Get
                Return Me.fiscalizadosField
            End Get
            Set(value As Integer)
                Me.fiscalizadosField = value
                Me.RaisePropertyChanged("fiscalizados")
            End Set
        End Property

        ''' <summary>
        ''' Controls fiscalizados only, so a row can carry some counts and omit others. For example,
        ''' fiscalizadosSpecified True with the others False sends just that one count.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fiscalizadosSpecified() As Boolean
            Get
                Return Me.fiscalizadosFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fiscalizadosFieldSpecified = value
                Me.RaisePropertyChanged("fiscalizadosSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String element with no flag; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipioSedeRegional() As String
            Get
                Return Me.municipioSedeRegionalField
            End Get
            Set(value As String)
                Me.municipioSedeRegionalField = value
                Me.RaisePropertyChanged("municipioSedeRegional")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set(value As String)
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        ''' <summary>
        ''' Element 6, written after both strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property porFiscalizar() As Integer
            Get
                Return Me.porFiscalizarField
            End Get
            Set(value As Integer)
                Me.porFiscalizarField = value
                Me.RaisePropertyChanged("porFiscalizar")
            End Set
        End Property

        ''' <summary>
        ''' Flag for porFiscalizar, following the same rule: False omits the element, and True
        ''' writes it even at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property porFiscalizarSpecified() As Boolean
            Get
                Return Me.porFiscalizarFieldSpecified
            End Get
            Set(value As Boolean)
                Me.porFiscalizarFieldSpecified = value
                Me.RaisePropertyChanged("porFiscalizarSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Final element of this type; it is not derived from the other three counts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set(value As Integer)
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property

        ''' <summary>
        ''' Must be set for total to be written; on input it is True only when the element existed.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalFieldSpecified = value
                Me.RaisePropertyChanged("totalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in this class, including the Specified flags and the string and
        ''' session properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the given name; with no subscribers it has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
