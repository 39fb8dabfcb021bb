' Defines a data carrier that XmlSerializer maps to and from one XML element. Its child elements
' follow the fixed sequence set by each property's Order value, from 0 to 42. Each property wraps
' a private backing field: the getter returns the field, and the setter stores the value and then
' calls RaisePropertyChanged with the property's own name, so listeners hear about every
' assignment. Each numeric or date member is paired with a Boolean ...Specified property. The
' serializer reads that flag to decide whether to write the element, and sets it when reading one
' back. No member validates, copies or transforms what it is given.
Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' The type's XML namespace comes from XmlType, but every child element is declared
    ''' Unqualified, so child elements carry no namespace of their own. DebuggerStepThrough makes
    ''' the debugger step over these accessors. Change notification comes from the
    ''' INotifyPropertyChanged event and helper at the end of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class itemFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the array reference exactly as assigned. Replacing the whole array through
        ''' avaliacoes raises a change notification, but editing its entries in place raises
        ''' nothing, because only the setter calls RaisePropertyChanged.
        ''' </summary>
        Private avaliacoesField() As avaliacaoED
        
        ''' <summary>
        ''' Strings have no Specified flag. A Nothing value is simply left out when written, so
        ''' Nothing and an absent element look the same to callers.
        ''' </summary>
        Private chassiCrdField As String
        
        ''' <summary>
        ''' A Short cannot be Nothing, so "no value" cannot be stored here. Whether the element
        ''' exists is tracked by the flag on the next field instead, and this field stays 0 until
        ''' assigned.
        ''' </summary>
        Private codCursoK510CfcField As Short
        
        ''' <summary>
        ''' Every ...FieldSpecified flag starts False. A freshly constructed object therefore writes
        ''' none of its numeric or date elements until the caller sets the matching flags to True.
        ''' </summary>
        Private codCursoK510CfcFieldSpecified As Boolean
        
        Private codIndivCfcField As Integer
        
        Private codIndivCfcFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the other criterion arrays are independent collections of distinct element
        ''' types. Nothing in this class links their lengths or contents to each other or to the
        ''' item numbers below.
        ''' </summary>
        Private crdCriterioFiscalizacaoField() As criterioFiscalizacaoCrdED
        
        Private criterioFiscalizacaoCredenciadoField() As criterioFiscalizacaoCredenciadoED
        
        Private criterioFiscalizacaoDenunciaField() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' A single nested object rather than an array. It is written as one child element
        ''' containing its own children, and a Nothing value is omitted.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private docIdentCandCfcField As String
        
        Private docIdentExamCfcField As String
        
        Private docIdentInstrutorCfcField As String
        
        Private docIdentRgIvdField As String
        
        ''' <summary>
        ''' An unset Date field holds Date.MinValue. If its flag is True, that minimum value is what
        ''' gets written, so set the date before raising the flag.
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
        ''' Typed as Date with no DataType override, so the serializer writes a full dateTime value,
        ''' including the date part, whenever horaCfcFieldSpecified is True.
        ''' </summary>
        Private horaCfcField As Date
        
        Private horaCfcFieldSpecified As Boolean
        
        Private nomeCandidatoCfcField As String
        
        Private nomeExaminadorCfcField As String
        
        Private nomeInstrutorCfcField As String
        
        Private nomeIvdCrvaField As String
        
        ''' <summary>
        ''' Long fields take the full 64-bit range. They follow the same value-plus-flag pattern as
        ''' the Short and Integer members.
        ''' </summary>
        Private nroAutorizaKvin245FptField As Long
        
        Private nroAutorizaKvin245FptFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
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
        ''' SByte limits this value to -128 through 127. Assigning an out-of-range number from a
        ''' wider type fails at the caller's conversion, before the setter runs.
        ''' </summary>
        Private situacaoKgid161CfcField As SByte
        
        Private situacaoKgid161CfcFieldSpecified As Boolean
        
        Private ufDocIdentCandCfcField As String
        
        Private ufDocIdentExamCfcField As String
        
        Private ufDocIdentInstrutorCfcField As String
        
        Private ufDocIdentIvdField As String
        
        Private veiCriterioFiscalizacaoField() As criterioFiscalizacaoVeiED
        
        ''' <summary>
        ''' Order 0 makes this the first child. There is no wrapper element: each array entry
        ''' becomes a repeated sibling named avaliacoes. IsNullable applies to those entries, so a
        ''' Nothing entry is written as an element marked xsi:nil rather than being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avaliacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property avaliacoes() As avaliacaoED()
            Get
                Return Me.avaliacoesField
            End Get
            Set
                Me.avaliacoesField = value
                ' Notifies only after the field is updated, so a handler that reads avaliacoes
                ' back sees the new array. No equality check is made, so assigning the same
                ' reference still raises the event.
                Me.RaisePropertyChanged("avaliacoes")
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable here. A Nothing chassiCrd is omitted entirely instead of being written as
        ''' a nil element, which is the opposite of how null entries in the array members are
        ''' treated.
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
        ''' The setter does not touch codCursoK510CfcSpecified. For example, codCursoK510Cfc = 12
        ''' with the flag still False writes no element, so a reader gets 0 back. Set both the value
        ''' and the flag.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
        ''' codCursoK510Cfc purely through the name pattern &lt;property&gt;Specified, so renaming
        ''' either property alone silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCursoK510CfcSpecified() As Boolean
            Get
                Return Me.codCursoK510CfcFieldSpecified
            End Get
            Set
                Me.codCursoK510CfcFieldSpecified = value
                ' Raises its own notification name, separate from the value's. Setting a value and
                ' then its flag fires two PropertyChanged events in that order.
                Me.RaisePropertyChanged("codCursoK510CfcSpecified")
            End Set
        End Property
        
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
        ''' Same pairing rule as codCursoK510CfcSpecified: when this flag is False, codIndivCfc is
        ''' skipped on write even if it holds a nonzero Integer.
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
        ''' Entries are written as repeated crdCriterioFiscalizacao siblings at position 4. A
        ''' Nothing entry inside the array becomes a nil element, while a Nothing array produces no
        ''' elements at all.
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
        ''' Serialized at position 7 as a nested element whose contents come from sessionED's own
        ''' mapping. Assigning a different sessionED raises a notification here, but changes made
        ''' inside the existing object do not.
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
        ''' Example: dtAberturaProcesso can hold a real date while dtAberturaProcessoSpecified is
        ''' False, and the element is then omitted on write. After reading XML that lacks this
        ''' element, the flag is False and the field holds Date.MinValue.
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
        ''' Like the other Date members, this is written as a dateTime. The time-of-day part, and
        ''' any time zone handling, comes from the Date value itself, since this class applies no
        ''' conversion.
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
        ''' Order 18 falls between the date members and the criterion arrays. Any new element
        ''' inserted in this range needs its own Order value, and the numbers that follow must stay
        ''' unique.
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
        ''' Position 19. Its entries are criterioFiscFptED objects written as repeated
        ''' fptCriterioFiscalizacao elements, with nil elements for Nothing entries.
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
        ''' Position 21. Only written when horaCfcSpecified is True, and then written as a complete
        ''' date and time, not a bare time.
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
        ''' A Long element at position 26. When nroAutorizaKvin245FptSpecified is False it is
        ''' skipped on write, regardless of the field's value.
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
        ''' nroIntGrupoFiscalizado and nroIntItemFiscalizado, at positions 27 and 28, are
        ''' independent Integers with independent flags. Nothing here requires one to be set when
        ''' the other is.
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
        ''' Example: nroProcessoFpt = 98765 with nroProcessoFptSpecified True writes the element
        ''' with that value. With the flag False, the element is absent and a reader sees 0 and
        ''' False.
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
        ''' Position 32. The last Long member, following the same value-and-flag pattern as the
        ''' others.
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
        ''' The four plate-style strings placaCfc, placaCrd, placaCrva and placaFpt are stored
        ''' separately, at positions 33 to 36. No code here keeps them consistent with each other.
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
        ''' Position 37. Written as a signed byte. Omitted unless situacaoKgid161CfcSpecified is
        ''' True.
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
        ''' The four uf... strings at positions 38 to 41 each stand beside a related docIdent...
        ''' string. Nothing links them, so one can be set without the other.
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
        ''' Position 42 is the last element. XmlSerializer requires Order on every serialized member
        ''' once any member uses it, so a new property must also get an Order value, or
        ''' serialization of the type fails.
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
        ''' Listeners attach here. With no subscribers, RaiseEvent in Visual Basic does nothing, so
        ''' setters work the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can raise notifications for their own members. The name
        ''' string is not checked against real property names, so a misspelled name reaches
        ''' listeners unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends this instance as sender and builds new event arguments on every call. Handlers
            ' run synchronously on the thread that ran the setter, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
