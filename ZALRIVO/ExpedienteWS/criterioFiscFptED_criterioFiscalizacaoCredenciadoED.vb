' Defines three XML-serializable data classes: criterioFiscFptED, which holds an array of
' tipoDestinoCritFptED entries, and criterioFiscalizacaoCredenciadoED, which holds an array of
' tipoDestinoCriterioCredenciadoED entries and one itemCredenciadoED object. Each property setter
' stores the value in a private backing field and then raises PropertyChanged with the property's
' own name, so listeners see every assignment. Most value-type properties are paired with an
' XmlIgnore'd ...Specified flag. XmlSerializer reads that flag to decide whether to write the
' element, and sets it when the element is read, so callers must set both the value and the flag
' for the value to be sent. Elements are written in ascending Order within each class, and nothing
' here checks values or links a parent to its children.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS

    ''' <summary>
    ''' Serializer settings for criterioFiscFptED. XmlType places the type in the service namespace,
    ''' while every element below is Unqualified, so child elements are written without that
    ''' namespace. DebuggerStepThrough makes the debugger step over these accessors,
    ''' DesignerCategory("code") keeps the designer from opening the class, and Serializable allows
    ''' runtime serialization of its fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class criterioFiscFptED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-type fields like this one have no Specified flag. Nothing means the element is
        ''' left out, because IsNullable is not set on it, while an empty string is written as an
        ''' empty element.
        ''' </summary>
        Private ajudaField As String

        ''' <summary>
        ''' SByte holds only -128 to 127, whereas the property with the same name in
        ''' criterioFiscalizacaoCredenciadoED is Short. With Option Strict Off, assigning 130 from
        ''' that class compiles but throws OverflowException at run time.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte

        ''' <summary>
        ''' Defaults to False, so the element is left out until a caller sets the flag. A freshly
        ''' built object with codGddNaturezaInfr = 5 and no flag writes no codGddNaturezaInfr
        ''' element at all.
        ''' </summary>
        Private codGddNaturezaInfrFieldSpecified As Boolean

        Private codGddTipoAvaliacaoField As Short

        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a controlePropriedades object that this class only stores; when it is Nothing the
        ''' element is omitted from the XML.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades

        ''' <summary>
        ''' Session object passed along with the record; it is stored and serialized as is, and
        ''' Nothing leaves the element out.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indHomologacaoCafField As String

        ''' <summary>
        ''' Integer key that defaults to 0. Each tipoDestinoCritFptED entry carries its own
        ''' nroIntCritFiscFpt, and nothing in this class keeps the two in step.
        ''' </summary>
        Private nroIntCritFiscFptField As Integer

        ''' <summary>
        ''' Lets a real 0 be told apart from an absent value: after reading XML without the element,
        ''' nroIntCritFiscFpt is 0 and this flag is False, while reading
        ''' &lt;nroIntCritFiscFpt&gt;0&lt;/nroIntCritFiscFpt&gt; gives 0 and True.
        ''' </summary>
        Private nroIntCritFiscFptFieldSpecified As Boolean

        Private temAvaliacaoField As Boolean

        Private temAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Array of child entries. Both Nothing and an empty array write no child elements, so code
        ''' reading this property should allow for Nothing.
        ''' </summary>
        Private tipoDestinoCritFptEDField() As tipoDestinoCritFptED

        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 makes this the first element written. Once any member has an Order,
        ''' XmlSerializer requires one on every serialized member, so a new property needs an Order
        ''' number too, and renumbering changes the element sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.ajudaField = value
                ' The string must match the property name exactly, because binding listeners
                ' compare it against property names.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' Setting this value does not set codGddNaturezaInfrSpecified. Both must be assigned
        ''' before serializing, or the value is silently dropped.
        ''' </summary>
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

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the name
        ''' pattern codGddNaturezaInfr + Specified, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                ' Changing the flag raises its own notification; a listener watching only
                ' "codGddNaturezaInfr" is not told when the value starts or stops being sent.
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short value, written in position 2; like the others it is sent only when
        ''' codGddTipoAvaliacaoSpecified is True.
        ''' </summary>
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

        ''' <summary>
        ''' Written in position 3. It has no Specified flag, so presence follows only from whether
        ''' the reference is Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' Worked case: nroIntCritFiscFpt = 42 with nroIntCritFiscFptSpecified = True writes
        ''' &lt;nroIntCritFiscFpt&gt;42&lt;/nroIntCritFiscFpt&gt; after the indHomologacaoCaf
        ''' element. With the flag left False, nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Boolean that is False by default cannot show on its own whether it was sent;
        ''' temAvaliacaoSpecified carries that information.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property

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

        ''' <summary>
        ''' Because this is XmlElement rather than XmlArray, each entry becomes a repeated sibling
        ''' tipoDestinoCritFptED element with no wrapper. IsNullable:=True writes a Nothing entry as
        ''' an element marked xsi:nil="true" instead of skipping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritFptED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property tipoDestinoCritFptED() As tipoDestinoCritFptED()
            Get
                Return Me.tipoDestinoCritFptEDField
            End Get
            Set
                Me.tipoDestinoCritFptEDField = value
                ' Replacing the whole array raises the event, but changing an entry inside the
                ' existing array does not.
                Me.RaisePropertyChanged("tipoDestinoCritFptED")
            End Set
        End Property

        ''' <summary>
        ''' Last element of this class, Order 10; tpSituacao is an SByte here and in
        ''' criterioFiscalizacaoCredenciadoED.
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

        ''' <summary>
        ''' INotifyPropertyChanged event raised by every setter, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event on every set, even when the new value equals the old one, because there
        ''' is no comparison. Protected, so a derived class can raise notifications for its own
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so objects built only
            ' for serialization need no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializer settings for tipoDestinoCritFptED, the entry type of
    ''' criterioFiscFptED.tipoDestinoCritFptED. These match the other classes, so entries share the
    ''' namespace and Unqualified element form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritFptED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short code with its own Specified flag; until that flag is True, the entry is written
        ''' without a codGddTipoDestino element.
        ''' </summary>
        Private codGddTipoDestinoField As Short

        Private codGddTipoDestinoFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedades

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Key field with the same name as the parent's field; callers that need it to match the
        ''' parent's value must set it themselves.
        ''' </summary>
        Private nroIntCritFiscFptField As Integer

        Private nroIntCritFiscFptFieldSpecified As Boolean

        ''' <summary>
        ''' Integer that defaults to 0 and is sent only when nroIntTpDestCritFptSpecified is True.
        ''' An entry with every flag False and both objects Nothing serializes as an empty element.
        ''' </summary>
        Private nroIntTpDestCritFptField As Integer

        Private nroIntTpDestCritFptFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 puts codGddTipoDestino first inside each entry, followed by
        ''' controlePropriedades, dadosSessao, nroIntCritFiscFpt and nroIntTpDestCritFpt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for codGddTipoDestino to appear; XmlSerializer sets it to True when reading
        ''' an entry that contains the element.
        ''' </summary>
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

        ''' <summary>
        ''' Shares the controlePropriedades type with the parent, but each entry holds its own
        ''' reference, possibly Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' Written in position 3; its name matches the parent's property, but it is a separate
        ''' field on each entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Position 4, the last element of an entry; its value is sent only together with the flag
        ''' below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDestCritFpt() As Integer
            Get
                Return Me.nroIntTpDestCritFptField
            End Get
            Set
                Me.nroIntTpDestCritFptField = value
                Me.RaisePropertyChanged("nroIntTpDestCritFpt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDestCritFptSpecified() As Boolean
            Get
                Return Me.nroIntTpDestCritFptFieldSpecified
            End Get
            Set
                Me.nroIntTpDestCritFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDestCritFptSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each entry has its own event, so a listener on the parent is not told about changes
        ''' inside entries.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as in the other classes: the property name is passed through unchanged, and
        ''' the event fires on every assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializer settings for criterioFiscalizacaoCredenciadoED, which has the most members here:
    ''' eighteen serialized properties in Order 0 to 17 plus eleven Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class criterioFiscalizacaoCredenciadoED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private ajudaField As String

        ''' <summary>
        ''' Short here, unlike the SByte field with the same name in criterioFiscFptED. Copying 200
        ''' from here into that class fails at run time, while -5 copies without error.
        ''' </summary>
        Private codGddNaturezaInfrField As Short

        Private codGddNaturezaInfrFieldSpecified As Boolean

        Private codGddTipoAvaliacaoField As Short

        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Short code with a Specified flag; descricaoTipoCredenciado, a separate string with no
        ''' flag, is sent whenever it is not Nothing.
        ''' </summary>
        Private codTipoCredenciadoField As Short

        Private codTipoCredenciadoFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private descricaoTipoCredenciadoField As String

        Private indHomologacaoCafField As String

        ''' <summary>
        ''' String with no Specified flag; Nothing leaves it out and any other value, including an
        ''' empty one, is written.
        ''' </summary>
        Private indIncNaoProgramadaField As String

        ''' <summary>
        ''' Single itemCredenciadoED object rather than an array; nroIntItemCreden is a separate
        ''' Integer field that this class never fills from this object.
        ''' </summary>
        Private itemCredenciadoEDField As itemCredenciadoED

        Private nroIntCritFiscCredenField As Integer

        Private nroIntCritFiscCredenFieldSpecified As Boolean

        ''' <summary>
        ''' Integer with a Specified flag, like the other nroInt fields. A value of 0 is written
        ''' only when nroIntFiscalizacaoSpecified is True.
        ''' </summary>
        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        Private nroIntItemCredenField As Integer

        Private nroIntItemCredenFieldSpecified As Boolean

        Private temAvaliacaoField As Boolean

        Private temAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Array of tipoDestinoCriterioCredenciadoED. The property exposing it serializes each
        ''' entry under the element name tipoDestinoCriterioCredenciado, not under the type name.
        ''' </summary>
        Private tipoDestinoCriterioCredenciadoField() As tipoDestinoCriterioCredenciadoED

        ''' <summary>
        ''' Name used as it stands; a Short that is written only when tpCredenKgid213Specified is
        ''' True.
        ''' </summary>
        Private tpCredenKgid213Field As Short

        Private tpCredenKgid213FieldSpecified As Boolean

        ''' <summary>
        ''' Name used as it stands; a Short with its own flag, serialized in position 16.
        ''' </summary>
        Private tpProfisKgid206Field As Short

        Private tpProfisKgid206FieldSpecified As Boolean

        ''' <summary>
        ''' SByte status value with a flag, last in the element order at position 17.
        ''' </summary>
        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0, so ajuda comes first. Worked case: ajuda = "x" and nroIntFiscalizacao = 7 with
        ''' its flag True, with everything else left at defaults, writes only
        ''' &lt;ajuda&gt;x&lt;/ajuda&gt;&lt;nroIntFiscalizacao&gt;7&lt;/nroIntFiscalizacao&gt;, in
        ''' that order because 0 &lt; 11.
        ''' </summary>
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

        ''' <summary>
        ''' Setting the value alone does not send it; codGddNaturezaInfrSpecified must also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As Short
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property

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

        ''' <summary>
        ''' Position 3; placed before dadosSessao, unlike criterioFiscFptED, where dadosSessao
        ''' follows controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codTipoCredenciado() As Short
            Get
                Return Me.codTipoCredenciadoField
            End Get
            Set
                Me.codTipoCredenciadoField = value
                Me.RaisePropertyChanged("codTipoCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoCredenciadoSpecified() As Boolean
            Get
                Return Me.codTipoCredenciadoFieldSpecified
            End Get
            Set
                Me.codTipoCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoCredenciadoSpecified")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoTipoCredenciado() As String
            Get
                Return Me.descricaoTipoCredenciadoField
            End Get
            Set
                Me.descricaoTipoCredenciadoField = value
                Me.RaisePropertyChanged("descricaoTipoCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indIncNaoProgramada() As String
            Get
                Return Me.indIncNaoProgramadaField
            End Get
            Set
                Me.indIncNaoProgramadaField = value
                Me.RaisePropertyChanged("indIncNaoProgramada")
            End Set
        End Property

        ''' <summary>
        ''' Position 9; Nothing omits the element, because IsNullable is not set on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property itemCredenciadoED() As itemCredenciadoED
            Get
                Return Me.itemCredenciadoEDField
            End Get
            Set
                Me.itemCredenciadoEDField = value
                Me.RaisePropertyChanged("itemCredenciadoED")
            End Set
        End Property

        ''' <summary>
        ''' Position 10. A listener that needs to know whether this key will be sent must also watch
        ''' "nroIntCritFiscCredenSpecified".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Position 11; a 0 read back with nroIntFiscalizacaoSpecified False means the element was
        ''' absent, not that it carried 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property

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

        ''' <summary>
        ''' Position 12; it is independent of itemCredenciadoED, so the two can disagree unless
        ''' callers set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntItemCreden() As Integer
            Get
                Return Me.nroIntItemCredenField
            End Get
            Set
                Me.nroIntItemCredenField = value
                Me.RaisePropertyChanged("nroIntItemCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemCredenSpecified() As Boolean
            Get
                Return Me.nroIntItemCredenFieldSpecified
            End Get
            Set
                Me.nroIntItemCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemCredenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Boolean sent only with temAvaliacaoSpecified True; without the flag, False and "not
        ''' sent" look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property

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

        ''' <summary>
        ''' Repeated sibling elements with no wrapper, written after temAvaliacao. IsNullable:=True
        ''' turns a Nothing entry into an xsi:nil element, so a three-item array with one Nothing
        ''' writes three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCriterioCredenciado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=14)>  _
        Public Property tipoDestinoCriterioCredenciado() As tipoDestinoCriterioCredenciadoED()
            Get
                Return Me.tipoDestinoCriterioCredenciadoField
            End Get
            Set
                Me.tipoDestinoCriterioCredenciadoField = value
                ' Only a new array reference is reported; assigning into an index of the current
                ' array raises nothing.
                Me.RaisePropertyChanged("tipoDestinoCriterioCredenciado")
            End Set
        End Property

        ''' <summary>
        ''' Position 15; name used as it stands, and sent only together with
        ''' tpCredenKgid213Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property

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

        ''' <summary>
        ''' Position 16; sent only together with tpProfisKgid206Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property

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

        ''' <summary>
        ''' Position 17, the final element of the class; any property added after it needs Order 18
        ''' or higher to stay at the end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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

        ''' <summary>
        ''' Raised by all twenty-nine properties, including the eleven Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises for every assignment with the given name, with no check that the value changed;
        ''' handlers run on the thread that calls the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
