' Two XML-serializable data classes. The first is a group record, which holds numbering fields, a
' session object and an array of item records. The second is the item record, which holds many
' scalar fields plus arrays of evaluation and criteria objects. XmlSerializer reads and writes
' both through their public properties. It places each element by the Order values and uses the
' paired Specified flags to decide whether value-type elements appear at all. Every setter stores
' the new value first and only then raises PropertyChanged with the property's own name, so a
' handler that reads the property back sees the new value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    ''' <summary>
    ''' Group record exchanged as XML. XmlType puts the type itself in the given namespace, while
    ''' Form Unqualified on every member writes the child elements without a namespace. Elements are
    ''' written in the fixed sequence given by Order 0 through 5. Once any member carries Order,
    ''' XmlSerializer requires it on every serialized member, so a new property without its own
    ''' Order value makes serializer construction fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class grupoFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer backing value that defaults to 0, so on its own it cannot tell "not sent" apart
        ''' from a real 0; codServicoFieldSpecified carries that distinction.
        ''' </summary>
        Private codServicoField As Integer
        
        ''' <summary>
        ''' Presence flag for codServico. While it is False the serializer leaves the codServico
        ''' element out. When reading, the serializer sets it True only if the element is present in
        ''' the input.
        ''' </summary>
        Private codServicoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to the session object. It stays Nothing until assigned, and a Nothing value
        ''' produces no dadosSessao element because IsNullable is not set on it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The setter stores the array reference exactly as passed, so replacing an entry inside
        ''' the array later changes what gets serialized without raising PropertyChanged.
        ''' </summary>
        Private itensFiscalizadosField() As itemFiscalizadoED
        
        ''' <summary>
        ''' String members need no Specified flag, because Nothing already marks the element as
        ''' absent.
        ''' </summary>
        Private nomeGrupoFiscalizadoField As String
        
        ''' <summary>
        ''' Value-type field paired with nroIntFiscalizacaoFieldSpecified below; without that flag a
        ''' 0 here is still written whenever the flag is True.
        ''' </summary>
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The item class also carries a field with this name. Neither class copies the value into
        ''' the other, so the group number and each item's number are set independently.
        ''' </summary>
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written first inside the group element. Assigning this property does not touch
        ''' codServicoSpecified. For example, setting 42 while the flag stays False sends no
        ''' codServico element at all, so both must be set for the value to go out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codServico() As Integer
            Get
                Return Me.codServicoField
            End Get
            Set
                Me.codServicoField = value
                Me.RaisePropertyChanged("codServico")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
        ''' member-plus-Specified name pattern and consults it when writing codServico. Its setter
        ''' raises its own notification, named with the Specified suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServicoSpecified() As Boolean
            Get
                Return Me.codServicoFieldSpecified
            End Get
            Set
                Me.codServicoFieldSpecified = value
                Me.RaisePropertyChanged("codServicoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. An assigned sessionED is written as a nested element whose content comes from
        ''' that type's own members. A Nothing session simply omits the element.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlElement, rather than XmlArray, writes the array flat: each entry becomes a sibling
        ''' itensFiscalizados element with no wrapper, placed between dadosSessao and
        ''' nomeGrupoFiscalizado. IsNullable True writes a Nothing entry as an element marked
        ''' xsi:nil instead of dropping it. So an array of three whose middle entry is Nothing still
        ''' yields three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property itensFiscalizados() As itemFiscalizadoED()
            Get
                Return Me.itensFiscalizadosField
            End Get
            Set
                Me.itensFiscalizadosField = value
                Me.RaisePropertyChanged("itensFiscalizados")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. A Nothing name omits the element; any assigned string is written as element
        ''' text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. The value is written only while nroIntFiscalizacaoSpecified is True; assigning
        ''' it here leaves that flag unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntFiscalizacao. The serializer reads it when writing and sets it
        ''' when the element is found during reading.
        ''' </summary>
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
        ''' Last element of the group, Order 5. Each item in itensFiscalizados has a property of the
        ''' same name that this class never reads or updates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntGrupoFiscalizado. While it is False the element is omitted,
        ''' whatever number is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all properties. Handlers receive this instance as sender and the
        ''' changed property's name as the argument, so that name string must match the property
        ''' name exactly for listeners keyed on it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise the same notification. RaiseEvent does
        ''' nothing when no handler is attached. During XML reading the serializer assigns through
        ''' the public setters, so each element read also passes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One inspected item inside a group, with elements in Order 0 through 42. Every value-type
    ''' member has a Specified partner; strings and arrays have none, since Nothing already means
    ''' absent. Like the group's item list, the evaluation array and the six criteria arrays are
    ''' written flat as repeated elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class itemFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array reference kept as passed; the setter does not copy it.
        ''' </summary>
        Private avaliacoesField() As avaliacaoED
        
        Private chassiCrdField As String
        
        ''' <summary>
        ''' A Short maps to xs:short, so values must fit between -32768 and 32767. Its default of 0
        ''' is only sent when codCursoK510CfcFieldSpecified is True.
        ''' </summary>
        Private codCursoK510CfcField As Short
        
        Private codCursoK510CfcFieldSpecified As Boolean
        
        Private codIndivCfcField As Integer
        
        Private codIndivCfcFieldSpecified As Boolean
        
        ''' <summary>
        ''' One of the six criteria arrays, each typed to its own criteria class. All six are
        ''' independent fields with no shared storage.
        ''' </summary>
        Private crdCriterioFiscalizacaoField() As criterioFiscalizacaoCrdED
        
        Private criterioFiscalizacaoCredenciadoField() As criterioFiscalizacaoCredenciadoED
        
        Private criterioFiscalizacaoDenunciaField() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' Session reference held separately from the group's own dadosSessao. The setter stores
        ''' whatever object is passed, so one sessionED may be referenced by both the group and its
        ''' items.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private docIdentCandCfcField As String
        
        Private docIdentExamCfcField As String
        
        Private docIdentInstrutorCfcField As String
        
        Private docIdentRgIvdField As String
        
        ''' <summary>
        ''' A Date field starts at the minimum Date value. The Specified flag is what keeps that
        ''' default from being sent as a real date.
        ''' </summary>
        Private dtAberturaProcessoField As Date
        
        Private dtAberturaProcessoFieldSpecified As Boolean
        
        Private dtConclusaoCfcField As Date
        
        Private dtConclusaoCfcFieldSpecified As Boolean
        
        Private dtFabrFptField As Date
        
        Private dtFabrFptFieldSpecified As Boolean
        
        Private dtProcessoCrdField As Date
        
        Private dtProcessoCrdFieldSpecified As Boolean
        
        Private dtProcessoCrvaField As Date
        
        Private dtProcessoCrvaFieldSpecified As Boolean
        
        Private formRenachKgid161CfcField As String
        
        Private fptCriterioFiscalizacaoField() As criterioFiscFptED
        
        Private habCriterioFiscalizacaoField() As criterioFiscalizacaoHabED
        
        ''' <summary>
        ''' Declared as a full Date even though only time appears in its name, so the serializer
        ''' writes both date and time parts.
        ''' </summary>
        Private horaCfcField As Date
        
        Private horaCfcFieldSpecified As Boolean
        
        Private nomeCandidatoCfcField As String
        
        Private nomeExaminadorCfcField As String
        
        Private nomeInstrutorCfcField As String
        
        Private nomeIvdCrvaField As String
        
        ''' <summary>
        ''' A Long maps to xs:long. As with every numeric member here, its presence in the XML
        ''' follows the paired flag, not the stored value.
        ''' </summary>
        Private nroAutorizaKvin245FptField As Long
        
        Private nroAutorizaKvin245FptFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Item number inside the group; paired with nroIntItemFiscalizadoFieldSpecified like the
        ''' other numeric fields.
        ''' </summary>
        Private nroIntItemFiscalizadoField As Integer
        
        Private nroIntItemFiscalizadoFieldSpecified As Boolean
        
        Private nroProcessoFptField As Long
        
        Private nroProcessoFptFieldSpecified As Boolean
        
        Private nroProcessoKvin80CrvaField As Long
        
        Private nroProcessoKvin80CrvaFieldSpecified As Boolean
        
        Private nroQuilometragemCfcField As Integer
        
        Private nroQuilometragemCfcFieldSpecified As Boolean
        
        Private nsuKcrd100CrdField As Long
        
        Private nsuKcrd100CrdFieldSpecified As Boolean
        
        Private placaCfcField As String
        
        Private placaCrdField As String
        
        Private placaCrvaField As String
        
        Private placaFptField As String
        
        ''' <summary>
        ''' An SByte maps to xs:byte, so the range is -128 to 127. A larger number in incoming XML
        ''' makes reading fail instead of wrapping.
        ''' </summary>
        Private situacaoKgid161CfcField As SByte
        
        Private situacaoKgid161CfcFieldSpecified As Boolean
        
        Private ufDocIdentCandCfcField As String
        
        Private ufDocIdentExamCfcField As String
        
        Private ufDocIdentInstrutorCfcField As String
        
        Private ufDocIdentIvdField As String
        
        Private veiCriterioFiscalizacaoField() As criterioFiscalizacaoVeiED
        
        ''' <summary>
        ''' Order 0, the first child of the item element. Entries repeat as sibling avaliacoes
        ''' elements, and a Nothing entry is kept as an xsi:nil element because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avaliacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property avaliacoes() As avaliacaoED()
            Get
                Return Me.avaliacoesField
            End Get
            Set
                Me.avaliacoesField = value
                Me.RaisePropertyChanged("avaliacoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. String element that is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassiCrd() As String
            Get
                Return Me.chassiCrdField
            End Get
            Set
                Me.chassiCrdField = value
                Me.RaisePropertyChanged("chassiCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. Value written only while codCursoK510CfcSpecified is True; assigning here
        ''' leaves that flag unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCursoK510Cfc() As Short
            Get
                Return Me.codCursoK510CfcField
            End Get
            Set
                Me.codCursoK510CfcField = value
                Me.RaisePropertyChanged("codCursoK510Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for codCursoK510Cfc, kept out of the XML by XmlIgnore and raising its own
        ''' change notification.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCursoK510CfcSpecified() As Boolean
            Get
                Return Me.codCursoK510CfcFieldSpecified
            End Get
            Set
                Me.codCursoK510CfcFieldSpecified = value
                Me.RaisePropertyChanged("codCursoK510CfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. Integer element that follows its Specified flag. Storing 0 and clearing the
        ''' flag are different: the first can still be written, the second never is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndivCfc() As Integer
            Get
                Return Me.codIndivCfcField
            End Get
            Set
                Me.codIndivCfcField = value
                Me.RaisePropertyChanged("codIndivCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for codIndivCfc. It is set True on reading only when the element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivCfcSpecified() As Boolean
            Get
                Return Me.codIndivCfcFieldSpecified
            End Get
            Set
                Me.codIndivCfcFieldSpecified = value
                Me.RaisePropertyChanged("codIndivCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Flat repeated crdCriterioFiscalizacao elements; nil entries are preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdCriterioFiscalizacao() As criterioFiscalizacaoCrdED()
            Get
                Return Me.crdCriterioFiscalizacaoField
            End Get
            Set
                Me.crdCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5. Same flat, nil-preserving layout as the other criteria arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("criterioFiscalizacaoCredenciado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property criterioFiscalizacaoCredenciado() As criterioFiscalizacaoCredenciadoED()
            Get
                Return Me.criterioFiscalizacaoCredenciadoField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Entries are criterioFiscDenunciaED objects written as repeated sibling
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("criterioFiscalizacaoDenuncia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property criterioFiscalizacaoDenuncia() As criterioFiscDenunciaED()
            Get
                Return Me.criterioFiscalizacaoDenunciaField
            End Get
            Set
                Me.criterioFiscalizacaoDenunciaField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Omitted when Nothing; otherwise written as a nested element from sessionED's
        ''' own members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Order 8. Strings from here through Order 12 have no presence flag: Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        ''' Order 9. Written only when assigned a non-Nothing value; its state partner
        ''' ufDocIdentCandCfc sits far later, at Order 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property docIdentCandCfc() As String
            Get
                Return Me.docIdentCandCfcField
            End Get
            Set
                Me.docIdentCandCfcField = value
                Me.RaisePropertyChanged("docIdentCandCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property docIdentExamCfc() As String
            Get
                Return Me.docIdentExamCfcField
            End Get
            Set
                Me.docIdentExamCfcField = value
                Me.RaisePropertyChanged("docIdentExamCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property docIdentInstrutorCfc() As String
            Get
                Return Me.docIdentInstrutorCfcField
            End Get
            Set
                Me.docIdentInstrutorCfcField = value
                Me.RaisePropertyChanged("docIdentInstrutorCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. Independent of ufDocIdentIvd at Order 41; the class links the two only by
        ''' their separate element positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property docIdentRgIvd() As String
            Get
                Return Me.docIdentRgIvdField
            End Get
            Set
                Me.docIdentRgIvdField = value
                Me.RaisePropertyChanged("docIdentRgIvd")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. With no DataType set, a Date is written as xs:dateTime, including the time of
        ''' day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dtAberturaProcesso() As Date
            Get
                Return Me.dtAberturaProcessoField
            End Get
            Set
                Me.dtAberturaProcessoField = value
                Me.RaisePropertyChanged("dtAberturaProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dtAberturaProcesso. If it is set True without assigning a date, the
        ''' minimum Date value is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtAberturaProcessoSpecified() As Boolean
            Get
                Return Me.dtAberturaProcessoFieldSpecified
            End Get
            Set
                Me.dtAberturaProcessoFieldSpecified = value
                Me.RaisePropertyChanged("dtAberturaProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. Written only while dtConclusaoCfcSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dtConclusaoCfc() As Date
            Get
                Return Me.dtConclusaoCfcField
            End Get
            Set
                Me.dtConclusaoCfcField = value
                Me.RaisePropertyChanged("dtConclusaoCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dtConclusaoCfc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtConclusaoCfcSpecified() As Boolean
            Get
                Return Me.dtConclusaoCfcFieldSpecified
            End Get
            Set
                Me.dtConclusaoCfcFieldSpecified = value
                Me.RaisePropertyChanged("dtConclusaoCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. Date element controlled by dtFabrFptSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dtFabrFpt() As Date
            Get
                Return Me.dtFabrFptField
            End Get
            Set
                Me.dtFabrFptField = value
                Me.RaisePropertyChanged("dtFabrFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dtFabrFpt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtFabrFptSpecified() As Boolean
            Get
                Return Me.dtFabrFptFieldSpecified
            End Get
            Set
                Me.dtFabrFptFieldSpecified = value
                Me.RaisePropertyChanged("dtFabrFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16. Date element controlled by dtProcessoCrdSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dtProcessoCrd() As Date
            Get
                Return Me.dtProcessoCrdField
            End Get
            Set
                Me.dtProcessoCrdField = value
                Me.RaisePropertyChanged("dtProcessoCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dtProcessoCrd.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtProcessoCrdSpecified() As Boolean
            Get
                Return Me.dtProcessoCrdFieldSpecified
            End Get
            Set
                Me.dtProcessoCrdFieldSpecified = value
                Me.RaisePropertyChanged("dtProcessoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17. Date element controlled by dtProcessoCrvaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dtProcessoCrva() As Date
            Get
                Return Me.dtProcessoCrvaField
            End Get
            Set
                Me.dtProcessoCrvaField = value
                Me.RaisePropertyChanged("dtProcessoCrva")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dtProcessoCrva.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtProcessoCrvaSpecified() As Boolean
            Get
                Return Me.dtProcessoCrvaFieldSpecified
            End Get
            Set
                Me.dtProcessoCrvaFieldSpecified = value
                Me.RaisePropertyChanged("dtProcessoCrvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18. A plain string without a flag, placed between the Date members and the next
        ''' criteria arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property formRenachKgid161Cfc() As String
            Get
                Return Me.formRenachKgid161CfcField
            End Get
            Set
                Me.formRenachKgid161CfcField = value
                Me.RaisePropertyChanged("formRenachKgid161Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19. Flat repeated fptCriterioFiscalizacao elements with nil entries kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fptCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=19)>  _
        Public Property fptCriterioFiscalizacao() As criterioFiscFptED()
            Get
                Return Me.fptCriterioFiscalizacaoField
            End Get
            Set
                Me.fptCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("fptCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20. Flat repeated habCriterioFiscalizacao elements with nil entries kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("habCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=20)>  _
        Public Property habCriterioFiscalizacao() As criterioFiscalizacaoHabED()
            Get
                Return Me.habCriterioFiscalizacaoField
            End Get
            Set
                Me.habCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 21. Written as a full xs:dateTime, so callers holding only a time still send
        ''' whatever date part the Date value carries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property horaCfc() As Date
            Get
                Return Me.horaCfcField
            End Get
            Set
                Me.horaCfcField = value
                Me.RaisePropertyChanged("horaCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for horaCfc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property horaCfcSpecified() As Boolean
            Get
                Return Me.horaCfcFieldSpecified
            End Get
            Set
                Me.horaCfcFieldSpecified = value
                Me.RaisePropertyChanged("horaCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 22. The name strings at Orders 22 through 25 are independent elements, each
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nomeCandidatoCfc() As String
            Get
                Return Me.nomeCandidatoCfcField
            End Get
            Set
                Me.nomeCandidatoCfcField = value
                Me.RaisePropertyChanged("nomeCandidatoCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nomeExaminadorCfc() As String
            Get
                Return Me.nomeExaminadorCfcField
            End Get
            Set
                Me.nomeExaminadorCfcField = value
                Me.RaisePropertyChanged("nomeExaminadorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nomeInstrutorCfc() As String
            Get
                Return Me.nomeInstrutorCfcField
            End Get
            Set
                Me.nomeInstrutorCfcField = value
                Me.RaisePropertyChanged("nomeInstrutorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nomeIvdCrva() As String
            Get
                Return Me.nomeIvdCrvaField
            End Get
            Set
                Me.nomeIvdCrvaField = value
                Me.RaisePropertyChanged("nomeIvdCrva")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26. Long element controlled by nroAutorizaKvin245FptSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroAutorizaKvin245Fpt() As Long
            Get
                Return Me.nroAutorizaKvin245FptField
            End Get
            Set
                Me.nroAutorizaKvin245FptField = value
                Me.RaisePropertyChanged("nroAutorizaKvin245Fpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroAutorizaKvin245Fpt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAutorizaKvin245FptSpecified() As Boolean
            Get
                Return Me.nroAutorizaKvin245FptFieldSpecified
            End Get
            Set
                Me.nroAutorizaKvin245FptFieldSpecified = value
                Me.RaisePropertyChanged("nroAutorizaKvin245FptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27. Carries the number of the owning group, but this class does not read the group
        ''' object, so nothing keeps it equal to the group's own value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntGrupoFiscalizado on the item. It is independent of the group's
        ''' flag of the same name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28. Item number written only while nroIntItemFiscalizadoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
                Me.nroIntItemFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntItemFiscalizado.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntItemFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntItemFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 29. Long element controlled by nroProcessoFptSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroProcessoFpt() As Long
            Get
                Return Me.nroProcessoFptField
            End Get
            Set
                Me.nroProcessoFptField = value
                Me.RaisePropertyChanged("nroProcessoFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroProcessoFpt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoFptSpecified() As Boolean
            Get
                Return Me.nroProcessoFptFieldSpecified
            End Get
            Set
                Me.nroProcessoFptFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 30. Long element controlled by nroProcessoKvin80CrvaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroProcessoKvin80Crva() As Long
            Get
                Return Me.nroProcessoKvin80CrvaField
            End Get
            Set
                Me.nroProcessoKvin80CrvaField = value
                Me.RaisePropertyChanged("nroProcessoKvin80Crva")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroProcessoKvin80Crva.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoKvin80CrvaSpecified() As Boolean
            Get
                Return Me.nroProcessoKvin80CrvaFieldSpecified
            End Get
            Set
                Me.nroProcessoKvin80CrvaFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoKvin80CrvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31. Integer element; nothing in the setter checks its range or sign.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroQuilometragemCfc() As Integer
            Get
                Return Me.nroQuilometragemCfcField
            End Get
            Set
                Me.nroQuilometragemCfcField = value
                Me.RaisePropertyChanged("nroQuilometragemCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroQuilometragemCfc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroQuilometragemCfcSpecified() As Boolean
            Get
                Return Me.nroQuilometragemCfcFieldSpecified
            End Get
            Set
                Me.nroQuilometragemCfcFieldSpecified = value
                Me.RaisePropertyChanged("nroQuilometragemCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32. Long element controlled by nsuKcrd100CrdSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nsuKcrd100Crd() As Long
            Get
                Return Me.nsuKcrd100CrdField
            End Get
            Set
                Me.nsuKcrd100CrdField = value
                Me.RaisePropertyChanged("nsuKcrd100Crd")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nsuKcrd100Crd.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nsuKcrd100CrdSpecified() As Boolean
            Get
                Return Me.nsuKcrd100CrdFieldSpecified
            End Get
            Set
                Me.nsuKcrd100CrdFieldSpecified = value
                Me.RaisePropertyChanged("nsuKcrd100CrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 33. The four plate strings at Orders 33 through 36 are separate elements. The
        ''' setters neither validate nor normalize them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property placaCfc() As String
            Get
                Return Me.placaCfcField
            End Get
            Set
                Me.placaCfcField = value
                Me.RaisePropertyChanged("placaCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property placaCrd() As String
            Get
                Return Me.placaCrdField
            End Get
            Set
                Me.placaCrdField = value
                Me.RaisePropertyChanged("placaCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property placaCrva() As String
            Get
                Return Me.placaCrvaField
            End Get
            Set
                Me.placaCrvaField = value
                Me.RaisePropertyChanged("placaCrva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property placaFpt() As String
            Get
                Return Me.placaFptField
            End Get
            Set
                Me.placaFptField = value
                Me.RaisePropertyChanged("placaFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37. Values outside -128 to 127 cannot be stored, and a larger number in incoming
        ''' XML makes reading fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property situacaoKgid161Cfc() As SByte
            Get
                Return Me.situacaoKgid161CfcField
            End Get
            Set
                Me.situacaoKgid161CfcField = value
                Me.RaisePropertyChanged("situacaoKgid161Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for situacaoKgid161Cfc, the last flagged member before the final strings
        ''' and array.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoKgid161CfcSpecified() As Boolean
            Get
                Return Me.situacaoKgid161CfcFieldSpecified
            End Get
            Set
                Me.situacaoKgid161CfcFieldSpecified = value
                Me.RaisePropertyChanged("situacaoKgid161CfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38. The strings at Orders 38 through 41 accompany the document strings at Orders 9
        ''' through 12, but are written in a later block of the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property ufDocIdentCandCfc() As String
            Get
                Return Me.ufDocIdentCandCfcField
            End Get
            Set
                Me.ufDocIdentCandCfcField = value
                Me.RaisePropertyChanged("ufDocIdentCandCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property ufDocIdentExamCfc() As String
            Get
                Return Me.ufDocIdentExamCfcField
            End Get
            Set
                Me.ufDocIdentExamCfcField = value
                Me.RaisePropertyChanged("ufDocIdentExamCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property ufDocIdentInstrutorCfc() As String
            Get
                Return Me.ufDocIdentInstrutorCfcField
            End Get
            Set
                Me.ufDocIdentInstrutorCfcField = value
                Me.RaisePropertyChanged("ufDocIdentInstrutorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property ufDocIdentIvd() As String
            Get
                Return Me.ufDocIdentIvdField
            End Get
            Set
                Me.ufDocIdentIvdField = value
                Me.RaisePropertyChanged("ufDocIdentIvd")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 42, the last element of the item. Flat repeated veiCriterioFiscalizacao elements,
        ''' with nil entries preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("veiCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=42)>  _
        Public Property veiCriterioFiscalizacao() As criterioFiscalizacaoVeiED()
            Get
                Return Me.veiCriterioFiscalizacaoField
            End Get
            Set
                Me.veiCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all of this class's properties, separate from the group's event. Edits
        ''' to an item do not notify the group that holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the group class. It is a no-op without handlers, and it also fires for
        ''' every element assigned while the serializer reads an item.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
