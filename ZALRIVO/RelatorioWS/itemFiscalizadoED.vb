' Carries one item record between this program and the RelatorioWS service. XmlSerializer reads
' and writes its public properties as child elements, in ascending Order. Every setter stores the
' value in a private backing field and then raises PropertyChanged with that property's name, so
' bound listeners see each assignment. Each value-typed property is paired with a Boolean backing
' field, exposed as an XmlIgnore'd ...Specified property, which decides whether that element is
' written at all. Seven array properties and the nested dadosSessao object carry the record's
' sub-objects. No accessor validates, converts or copies anything, so callers must keep each value
' consistent with its Specified flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    ''' <summary>
    ''' XmlType puts the type in the namespace given here, while every element property uses Form
    ''' Unqualified, so child elements are written without a namespace. Changing either setting
    ''' changes the XML names the serializer reads and writes. Serializable lets runtime serializers
    ''' copy the private fields, DebuggerStepThrough makes the debugger step over these accessors,
    ''' and DesignerCategory("code") keeps the designer from opening the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.procergs.com/")>  _
    Public Class itemFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for avaliacoes. Nothing is the initial value and writes no avaliacoes
        ''' elements. An empty array also writes none.
        ''' </summary>
        Private avaliacoesField() As avaliacaoED
        
        ''' <summary>
        ''' A Nothing string here omits the chassiCrd element, while an empty string still writes an
        ''' empty one. The same holds for every String field below, none of which has a Specified
        ''' flag.
        ''' </summary>
        Private chassiCrdField As String
        
        ''' <summary>
        ''' Short, so only values from -32768 to 32767 fit. It stays 0 until set, and that cannot be
        ''' told apart from a real 0 except through the matching Specified field.
        ''' </summary>
        Private codCursoK510CfcField As Short
        
        ''' <summary>
        ''' Starts False, so codCursoK510Cfc is left out of the XML until something sets this True.
        ''' XmlSerializer sets it True itself when it reads that element.
        ''' </summary>
        Private codCursoK510CfcFieldSpecified As Boolean
        
        Private codIndivCfcField As Integer
        
        Private codIndivCfcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other six array fields, this holds the caller's array reference. Mutating that
        ''' array after assignment changes what is later serialized, without raising
        ''' PropertyChanged.
        ''' </summary>
        Private crdCriterioFiscalizacaoField() As criterioFiscalizacaoCrdED
        
        Private criterioFiscalizacaoCredenciadoField() As criterioFiscalizacaoCredenciadoED
        
        Private criterioFiscalizacaoDenunciaField() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' Nested object, written as a single dadosSessao element when not Nothing. It has no
        ''' Specified flag and is not marked nullable, so Nothing just omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private docIdentCandCfcField As String
        
        Private docIdentExamCfcField As String
        
        Private docIdentInstrutorCfcField As String
        
        Private docIdentRgIvdField As String
        
        ''' <summary>
        ''' Date's default is Date.MinValue. If dtAberturaProcessoFieldSpecified were set True
        ''' without a date being assigned, that default would be written as if it were a real
        ''' timestamp.
        ''' </summary>
        Private dtAberturaProcessoField As Date
        
        ''' <summary>
        ''' Each value-typed field in this class has a partner like this one. The partner is the
        ''' only way to tell "not supplied" apart from a default 0 or Date.MinValue.
        ''' </summary>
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
        ''' Typed Date like the dt fields, so XmlSerializer writes horaCfc as a full date-and-time
        ''' value rather than a bare time.
        ''' </summary>
        Private horaCfcField As Date
        
        Private horaCfcFieldSpecified As Boolean
        
        Private nomeCandidatoCfcField As String
        
        Private nomeExaminadorCfcField As String
        
        Private nomeInstrutorCfcField As String
        
        Private nomeIvdCrvaField As String
        
        ''' <summary>
        ''' Long, the widest integer type here. It follows the same value-plus-Specified pairing as
        ''' the Short, Integer, SByte and Date fields.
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
        ''' SByte holds only -128 to 127, the narrowest numeric range in this class. A wider integer
        ''' can be assigned implicitly under Option Strict Off, but the narrowing conversion then
        ''' happens at run time.
        ''' </summary>
        Private situacaoKgid161CfcField As SByte
        
        Private situacaoKgid161CfcFieldSpecified As Boolean
        
        Private ufDocIdentCandCfcField As String
        
        Private ufDocIdentExamCfcField As String
        
        Private ufDocIdentInstrutorCfcField As String
        
        Private ufDocIdentIvdField As String
        
        ''' <summary>
        ''' Last array field, backing Order 42, so its items are the final elements written for an
        ''' item.
        ''' </summary>
        Private veiCriterioFiscalizacaoField() As criterioFiscalizacaoVeiED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("avaliacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property avaliacoes() As avaliacaoED()
            Get
                ' Returns the stored array itself, not a copy. Edits made through the returned
                ' array bypass the setter and raise no notification.
                Return Me.avaliacoesField
            End Get
            Set
                ' Replaces the whole list. XmlElementAttribute, unlike XmlArray, writes each item
                ' as its own sibling avaliacoes element with no wrapping element. IsNullable makes
                ' a Nothing item come out as an element marked xsi:nil instead of being dropped.
                Me.avaliacoesField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("avaliacoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassiCrd() As String
            Get
                Return Me.chassiCrdField
            End Get
            Set
                ' Order 1 puts this after all avaliacoes items. For example, two avaliacoes plus
                ' chassiCrd "X" are written as avaliacoes, avaliacoes, chassiCrd. Once any member
                ' carries Order, XmlSerializer requires every serialized member to carry one, so a
                ' new property needs an Order value too.
                Me.chassiCrdField = value
                Me.RaisePropertyChanged("chassiCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCursoK510Cfc() As Short
            Get
                Return Me.codCursoK510CfcField
            End Get
            Set
                ' Assigning a value does not touch codCursoK510CfcSpecified. The caller must also
                ' set that flag True, or the value stays out of the serialized XML.
                Me.codCursoK510CfcField = value
                Me.RaisePropertyChanged("codCursoK510Cfc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCursoK510CfcSpecified() As Boolean
            Get
                Return Me.codCursoK510CfcFieldSpecified
            End Get
            Set
                ' The flag itself is never written because of XmlIgnore. XmlSerializer links it to
                ' codCursoK510Cfc purely through the name plus the suffix Specified, so renaming
                ' either property breaks the pairing.
                Me.codCursoK510CfcFieldSpecified = value
                Me.RaisePropertyChanged("codCursoK510CfcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndivCfc() As Integer
            Get
                Return Me.codIndivCfcField
            End Get
            Set
                ' Integer, so values up to 2147483647 fit. Like the Short above, it is written
                ' only while codIndivCfcSpecified is True.
                Me.codIndivCfcField = value
                Me.RaisePropertyChanged("codIndivCfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdCriterioFiscalizacao() As criterioFiscalizacaoCrdED()
            Get
                Return Me.crdCriterioFiscalizacaoField
            End Get
            Set
                ' Same repeated-element layout as avaliacoes. Each item becomes a
                ' crdCriterioFiscalizacao sibling at position 4 in the element sequence, and
                ' Nothing items carry xsi:nil.
                Me.crdCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("criterioFiscalizacaoDenuncia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property criterioFiscalizacaoDenuncia() As criterioFiscDenunciaED()
            Get
                Return Me.criterioFiscalizacaoDenunciaField
            End Get
            Set
                ' Replacing this array does not affect the other criterion arrays. Each of the
                ' seven lists is independent and may be Nothing while others are filled.
                Me.criterioFiscalizacaoDenunciaField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the sessionED reference as given. Changes later made inside that object
                ' are not reported through this item's PropertyChanged, which fires only on this
                ' setter.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dtAberturaProcesso() As Date
            Get
                Return Me.dtAberturaProcessoField
            End Get
            Set
                ' Setting the date leaves dtAberturaProcessoSpecified as it was. If the flag is
                ' False, the new date is kept in memory but not written.
                Me.dtAberturaProcessoField = value
                Me.RaisePropertyChanged("dtAberturaProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtAberturaProcessoSpecified() As Boolean
            Get
                Return Me.dtAberturaProcessoFieldSpecified
            End Get
            Set
                ' Setting this back to False omits the element again without resetting the stored
                ' date, so re-enabling it later writes the old value.
                Me.dtAberturaProcessoFieldSpecified = value
                Me.RaisePropertyChanged("dtAberturaProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dtProcessoCrd() As Date
            Get
                Return Me.dtProcessoCrdField
            End Get
            Set
                ' Same pattern as the other dates: dtProcessoCrd is written only when
                ' dtProcessoCrdSpecified is True. The two setters raise separate PropertyChanged
                ' events, one per property name.
                Me.dtProcessoCrdField = value
                Me.RaisePropertyChanged("dtProcessoCrd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property formRenachKgid161Cfc() As String
            Get
                Return Me.formRenachKgid161CfcField
            End Get
            Set
                ' A plain String, written whenever it is not Nothing, with no flag involved.
                Me.formRenachKgid161CfcField = value
                Me.RaisePropertyChanged("formRenachKgid161Cfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property horaCfc() As Date
            Get
                Return Me.horaCfcField
            End Get
            Set
                ' Only the Date value is stored. Whatever date part it carries is written along
                ' with the time.
                Me.horaCfcField = value
                Me.RaisePropertyChanged("horaCfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroAutorizaKvin245Fpt() As Long
            Get
                Return Me.nroAutorizaKvin245FptField
            End Get
            Set
                ' Setting 0 here is a real value. It becomes an element only once
                ' nroAutorizaKvin245FptSpecified is True.
                Me.nroAutorizaKvin245FptField = value
                Me.RaisePropertyChanged("nroAutorizaKvin245Fpt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                ' The flag raises its own PropertyChanged with the name ending in Specified.
                ' Listeners that want to know when the element will be written must watch that
                ' name, not the value's name.
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
                ' No relation between this and nroIntGrupoFiscalizado is checked here. Each value
                ' and each flag is set independently.
                Me.nroIntItemFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroProcessoFpt() As Long
            Get
                Return Me.nroProcessoFptField
            End Get
            Set
                ' For example, nroProcessoFpt = 5 with nroProcessoFptSpecified False writes
                ' nothing. After the flag is set True, the same object writes a nroProcessoFpt
                ' element holding 5.
                Me.nroProcessoFptField = value
                Me.RaisePropertyChanged("nroProcessoFpt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroQuilometragemCfc() As Integer
            Get
                Return Me.nroQuilometragemCfcField
            End Get
            Set
                ' Stored as is, with no range check. A negative number is kept and written like
                ' any other Integer.
                Me.nroQuilometragemCfcField = value
                Me.RaisePropertyChanged("nroQuilometragemCfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nsuKcrd100Crd() As Long
            Get
                Return Me.nsuKcrd100CrdField
            End Get
            Set
                ' Long value whose element is written only while nsuKcrd100CrdSpecified is True.
                Me.nsuKcrd100CrdField = value
                Me.RaisePropertyChanged("nsuKcrd100Crd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property placaCfc() As String
            Get
                Return Me.placaCfcField
            End Get
            Set
                ' Four separate plate strings, placaCfc, placaCrd, placaCrva and placaFpt, are
                ' kept at Orders 33 to 36. Setting one never changes the others.
                Me.placaCfcField = value
                Me.RaisePropertyChanged("placaCfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property situacaoKgid161Cfc() As SByte
            Get
                Return Me.situacaoKgid161CfcField
            End Get
            Set
                ' Stores the SByte unchanged, with no check beyond the type's own range.
                Me.situacaoKgid161CfcField = value
                Me.RaisePropertyChanged("situacaoKgid161Cfc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoKgid161CfcSpecified() As Boolean
            Get
                Return Me.situacaoKgid161CfcFieldSpecified
            End Get
            Set
                ' Last Specified flag in the class. After it, only strings and the
                ' veiCriterioFiscalizacao array remain.
                Me.situacaoKgid161CfcFieldSpecified = value
                Me.RaisePropertyChanged("situacaoKgid161CfcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property ufDocIdentCandCfc() As String
            Get
                Return Me.ufDocIdentCandCfcField
            End Get
            Set
                ' Independent of docIdentCandCfc. Either string may be Nothing while the other is
                ' set.
                Me.ufDocIdentCandCfcField = value
                Me.RaisePropertyChanged("ufDocIdentCandCfc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("veiCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=42)>  _
        Public Property veiCriterioFiscalizacao() As criterioFiscalizacaoVeiED()
            Get
                Return Me.veiCriterioFiscalizacaoField
            End Get
            Set
                ' Like every setter here, this assigns first and notifies second, so a listener
                ' reading the property during the event already sees the new array.
                Me.veiCriterioFiscalizacaoField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements to satisfy INotifyPropertyChanged. Listeners receive this
        ''' instance as sender and the property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the same event. It passes the name through
        ''' unchecked, so a property renamed without updating its string literal sends listeners the
        ''' old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. Handlers run synchronously inside the setter, so an exception thrown by
            ' one propagates out of the property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
