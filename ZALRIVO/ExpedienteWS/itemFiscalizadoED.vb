' Holds one item record that XmlSerializer writes to and reads from web-service XML, keeping each
' value in a private backing field behind a public property. Every setter stores the new value and
' then raises PropertyChanged with that property's own name, so listeners are told of every
' assignment, even one that repeats the current value. Each value-type member is paired with a
' Boolean Specified property; the serializer checks that flag to decide whether to write the
' element, and sets it when it reads the element, so callers must set both halves. Nested arrays
' of criteria and evaluations are written as repeated child elements, and the Order values 0 to 42
' fix the sequence.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class itemFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing array writes no avaliacoes elements at all. Because the property is marked
        ''' IsNullable, a Nothing entry inside a non-empty array is written as an xsi:nil element,
        ''' so Nothing entries keep their place in the sequence.
        ''' </summary>
        Private avaliacoesField() As avaliacaoED
        
        Private chassiCrdField As String
        
        ''' <summary>
        ''' A Short, so values must fit in -32768..32767. It starts at 0, and its flag on the next
        ''' line starts False, so a new instance leaves this element out of the XML until the flag
        ''' is set.
        ''' </summary>
        Private codCursoK510CfcField As Short
        
        Private codCursoK510CfcFieldSpecified As Boolean
        
        ''' <summary>
        ''' This value and its flag follow the same pairing: assigning the value alone leaves the
        ''' element out of the XML.
        ''' </summary>
        Private codIndivCfcField As Integer
        
        Private codIndivCfcFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the next two arrays follow the same rules as avaliacoesField: Nothing writes
        ''' nothing, and Nothing entries are written as nil elements.
        ''' </summary>
        Private crdCriterioFiscalizacaoField() As criterioFiscalizacaoCrdED
        
        Private criterioFiscalizacaoCredenciadoField() As criterioFiscalizacaoCredenciadoED
        
        Private criterioFiscalizacaoDenunciaField() As criterioFiscDenunciaED
        
        ''' <summary>
        ''' A single nested object rather than an array. It is not marked IsNullable, so Nothing
        ''' makes the serializer leave the element out instead of writing a nil marker.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' String fields have no Specified flag: Nothing leaves the element out, while an empty
        ''' string still writes an empty element.
        ''' </summary>
        Private docIdentCandCfcField As String
        
        Private docIdentExamCfcField As String
        
        Private docIdentInstrutorCfcField As String
        
        Private docIdentRgIvdField As String
        
        ''' <summary>
        ''' A Date starts at DateTime.MinValue. If dtAberturaProcessoSpecified is set True without a
        ''' real date being assigned, that minimum date is what goes into the XML.
        ''' </summary>
        Private dtAberturaProcessoField As Date
        
        Private dtAberturaProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the other Date fields below work the same way: each has its own flag, and the
        ''' flag alone decides whether the date is written.
        ''' </summary>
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
        ''' Stored as a full Date even though only the time may matter to the caller; with no
        ''' DataType override the serializer writes it as xs:dateTime, with the date part included.
        ''' </summary>
        Private horaCfcField As Date
        
        Private horaCfcFieldSpecified As Boolean
        
        Private nomeCandidatoCfcField As String
        
        Private nomeExaminadorCfcField As String
        
        Private nomeInstrutorCfcField As String
        
        Private nomeIvdCrvaField As String
        
        ''' <summary>
        ''' The Long fields hold 64-bit values, and each has its own Specified flag, like the
        ''' Integer fields.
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
        
        ''' <summary>
        ''' Integer with a presence flag. A legitimate value of 0 is only sent if
        ''' nroQuilometragemCfcFieldSpecified is True, so 0 and "absent" can be told apart.
        ''' </summary>
        Private nroQuilometragemCfcField As Integer
        
        Private nroQuilometragemCfcFieldSpecified As Boolean
        
        Private nsuKcrd100CrdField As Long
        
        Private nsuKcrd100CrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The placa strings, like the other strings, rely on Nothing versus a non-Nothing value
        ''' for presence, because they have no flag.
        ''' </summary>
        Private placaCfcField As String
        
        Private placaCrdField As String
        
        Private placaCrvaField As String
        
        Private placaFptField As String
        
        ''' <summary>
        ''' An SByte maps to xs:byte, range -128..127. Option Strict Off lets an Integer be assigned
        ''' without a cast, so 200 compiles but throws OverflowException at run time.
        ''' </summary>
        Private situacaoKgid161CfcField As SByte
        
        Private situacaoKgid161CfcFieldSpecified As Boolean
        
        Private ufDocIdentCandCfcField As String
        
        Private ufDocIdentExamCfcField As String
        
        Private ufDocIdentInstrutorCfcField As String
        
        Private ufDocIdentIvdField As String
        
        ''' <summary>
        ''' Last element in the sequence (Order 42); it follows the same Nothing and nil-entry rules
        ''' as the other criterion arrays.
        ''' </summary>
        Private veiCriterioFiscalizacaoField() As criterioFiscalizacaoVeiED
        
        ''' <summary>
        ''' Because the attribute is XmlElement rather than XmlArray, each array entry becomes a
        ''' sibling element named avaliacoes directly inside the item, with no wrapper element.
        ''' Order 0 makes these the first children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avaliacoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property avaliacoes() As avaliacaoED()
            Get
                ' Returns the stored array reference itself, so a caller that changes its elements
                ' changes this object without any PropertyChanged being raised.
                Return Me.avaliacoesField
            End Get
            Set
                Me.avaliacoesField = value
                ' The event is raised after the assignment, so a handler that reads avaliacoes
                ' sees the new value.
                RaisePropertyChanged("avaliacoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any member of a type uses Order, XmlSerializer requires every serialized member to
        ''' have one. A new element therefore needs its own unique Order value, placed where it
        ''' should appear in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassiCrd() As String
            Get
                Return Me.chassiCrdField
            End Get
            Set
                Me.chassiCrdField = value
                RaisePropertyChanged("chassiCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs this property with codCursoK510CfcSpecified by name. Renaming
        ''' either one breaks the pairing, and the value would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCursoK510Cfc() As Short
            Get
                Return Me.codCursoK510CfcField
            End Get
            Set
                ' Assigning the value here does not set the flag. For example, codCursoK510Cfc =
                ' 12 on its own still leaves the element out of the XML.
                Me.codCursoK510CfcField = value
                RaisePropertyChanged("codCursoK510Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer finds it only through the
        ''' name pattern of the value property plus "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCursoK510CfcSpecified() As Boolean
            Get
                Return Me.codCursoK510CfcFieldSpecified
            End Get
            Set
                ' When the serializer reads a codCursoK510Cfc element, it assigns the value and
                ' sets this flag to True through the public setters. A single read therefore
                ' raises PropertyChanged twice, once for each name.
                Me.codCursoK510CfcFieldSpecified = value
                RaisePropertyChanged("codCursoK510CfcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndivCfc() As Integer
            Get
                Return Me.codIndivCfcField
            End Get
            Set
                Me.codIndivCfcField = value
                RaisePropertyChanged("codIndivCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as codCursoK510CfcSpecified: True writes codIndivCfc, False leaves it out
        ''' even when the value is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivCfcSpecified() As Boolean
            Get
                Return Me.codIndivCfcFieldSpecified
            End Get
            Set
                Me.codIndivCfcFieldSpecified = value
                RaisePropertyChanged("codIndivCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated crdCriterioFiscalizacao elements at position 4 in the sequence;
        ''' Nothing entries become nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdCriterioFiscalizacao() As criterioFiscalizacaoCrdED()
            Get
                Return Me.crdCriterioFiscalizacaoField
            End Get
            Set
                Me.crdCriterioFiscalizacaoField = value
                RaisePropertyChanged("crdCriterioFiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("criterioFiscalizacaoCredenciado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property criterioFiscalizacaoCredenciado() As criterioFiscalizacaoCredenciadoED()
            Get
                Return Me.criterioFiscalizacaoCredenciadoField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoField = value
                RaisePropertyChanged("criterioFiscalizacaoCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name given here matches the property name rather than the element type's
        ''' name, so the element type can be renamed without changing the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("criterioFiscalizacaoDenuncia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property criterioFiscalizacaoDenuncia() As criterioFiscDenunciaED()
            Get
                Return Me.criterioFiscalizacaoDenunciaField
            End Get
            Set
                Me.criterioFiscalizacaoDenunciaField = value
                RaisePropertyChanged("criterioFiscalizacaoDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the nested sessionED reference as it is; the object keeps no copy of
        ''' its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Specified flag, like every string property: the serializer writes the element
        ''' only when descricao is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property docIdentCandCfc() As String
            Get
                Return Me.docIdentCandCfcField
            End Get
            Set
                Me.docIdentCandCfcField = value
                RaisePropertyChanged("docIdentCandCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property docIdentExamCfc() As String
            Get
                Return Me.docIdentExamCfcField
            End Get
            Set
                Me.docIdentExamCfcField = value
                RaisePropertyChanged("docIdentExamCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property docIdentInstrutorCfc() As String
            Get
                Return Me.docIdentInstrutorCfcField
            End Get
            Set
                Me.docIdentInstrutorCfcField = value
                RaisePropertyChanged("docIdentInstrutorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property docIdentRgIvd() As String
            Get
                Return Me.docIdentRgIvdField
            End Get
            Set
                Me.docIdentRgIvdField = value
                RaisePropertyChanged("docIdentRgIvd")
            End Set
        End Property
        
        ''' <summary>
        ''' With no DataType override, the Date is written as xs:dateTime, including its time-of-day
        ''' and any offset carried by the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dtAberturaProcesso() As Date
            Get
                Return Me.dtAberturaProcessoField
            End Get
            Set
                Me.dtAberturaProcessoField = value
                RaisePropertyChanged("dtAberturaProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True along with dtAberturaProcesso; otherwise the date never appears in
        ''' outgoing XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtAberturaProcessoSpecified() As Boolean
            Get
                Return Me.dtAberturaProcessoFieldSpecified
            End Get
            Set
                Me.dtAberturaProcessoFieldSpecified = value
                RaisePropertyChanged("dtAberturaProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date behavior as dtAberturaProcesso: written as xs:dateTime, and only when
        ''' dtConclusaoCfcSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dtConclusaoCfc() As Date
            Get
                Return Me.dtConclusaoCfcField
            End Get
            Set
                Me.dtConclusaoCfcField = value
                RaisePropertyChanged("dtConclusaoCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtConclusaoCfcSpecified() As Boolean
            Get
                Return Me.dtConclusaoCfcFieldSpecified
            End Get
            Set
                Me.dtConclusaoCfcFieldSpecified = value
                RaisePropertyChanged("dtConclusaoCfcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dtFabrFpt() As Date
            Get
                Return Me.dtFabrFptField
            End Get
            Set
                Me.dtFabrFptField = value
                RaisePropertyChanged("dtFabrFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so dtFabrFpt is omitted unless this is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtFabrFptSpecified() As Boolean
            Get
                Return Me.dtFabrFptFieldSpecified
            End Get
            Set
                Me.dtFabrFptFieldSpecified = value
                RaisePropertyChanged("dtFabrFptSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dtProcessoCrd() As Date
            Get
                Return Me.dtProcessoCrdField
            End Get
            Set
                Me.dtProcessoCrdField = value
                RaisePropertyChanged("dtProcessoCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as the other flags: the value and the flag are set independently of
        ''' each other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtProcessoCrdSpecified() As Boolean
            Get
                Return Me.dtProcessoCrdFieldSpecified
            End Get
            Set
                Me.dtProcessoCrdFieldSpecified = value
                RaisePropertyChanged("dtProcessoCrdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dtProcessoCrva() As Date
            Get
                Return Me.dtProcessoCrvaField
            End Get
            Set
                Me.dtProcessoCrvaField = value
                RaisePropertyChanged("dtProcessoCrva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtProcessoCrvaSpecified() As Boolean
            Get
                Return Me.dtProcessoCrvaFieldSpecified
            End Get
            Set
                Me.dtProcessoCrvaFieldSpecified = value
                RaisePropertyChanged("dtProcessoCrvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string, so presence depends only on whether the value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property formRenachKgid161Cfc() As String
            Get
                Return Me.formRenachKgid161CfcField
            End Get
            Set
                Me.formRenachKgid161CfcField = value
                RaisePropertyChanged("formRenachKgid161Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated fptCriterioFiscalizacao elements at position 19, between
        ''' formRenachKgid161Cfc and habCriterioFiscalizacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fptCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=19)>  _
        Public Property fptCriterioFiscalizacao() As criterioFiscFptED()
            Get
                Return Me.fptCriterioFiscalizacaoField
            End Get
            Set
                Me.fptCriterioFiscalizacaoField = value
                RaisePropertyChanged("fptCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as the other criterion arrays: Nothing writes nothing, and Nothing entries
        ''' become nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("habCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=20)>  _
        Public Property habCriterioFiscalizacao() As criterioFiscalizacaoHabED()
            Get
                Return Me.habCriterioFiscalizacaoField
            End Get
            Set
                Me.habCriterioFiscalizacaoField = value
                RaisePropertyChanged("habCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Even though only the time may be wanted, this is written as a full dateTime, so the date
        ''' part of the stored value is also sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property horaCfc() As Date
            Get
                Return Me.horaCfcField
            End Get
            Set
                Me.horaCfcField = value
                RaisePropertyChanged("horaCfc")
            End Set
        End Property
        
        ''' <summary>
        ''' When False, horaCfc is left out whatever time it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property horaCfcSpecified() As Boolean
            Get
                Return Me.horaCfcFieldSpecified
            End Get
            Set
                Me.horaCfcFieldSpecified = value
                RaisePropertyChanged("horaCfcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nomeCandidatoCfc() As String
            Get
                Return Me.nomeCandidatoCfcField
            End Get
            Set
                Me.nomeCandidatoCfcField = value
                RaisePropertyChanged("nomeCandidatoCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nomeExaminadorCfc() As String
            Get
                Return Me.nomeExaminadorCfcField
            End Get
            Set
                Me.nomeExaminadorCfcField = value
                RaisePropertyChanged("nomeExaminadorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nomeInstrutorCfc() As String
            Get
                Return Me.nomeInstrutorCfcField
            End Get
            Set
                Me.nomeInstrutorCfcField = value
                RaisePropertyChanged("nomeInstrutorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nomeIvdCrva() As String
            Get
                Return Me.nomeIvdCrvaField
            End Get
            Set
                Me.nomeIvdCrvaField = value
                RaisePropertyChanged("nomeIvdCrva")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long with its own flag; values up to Long.MaxValue are written as xs:long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroAutorizaKvin245Fpt() As Long
            Get
                Return Me.nroAutorizaKvin245FptField
            End Get
            Set
                Me.nroAutorizaKvin245FptField = value
                RaisePropertyChanged("nroAutorizaKvin245Fpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this True after assigning nroAutorizaKvin245Fpt, or the number is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAutorizaKvin245FptSpecified() As Boolean
            Get
                Return Me.nroAutorizaKvin245FptFieldSpecified
            End Get
            Set
                Me.nroAutorizaKvin245FptFieldSpecified = value
                RaisePropertyChanged("nroAutorizaKvin245FptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer identifier for the group; like every value-type member, it is written only
        ''' when nroIntGrupoFiscalizadoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                Me.nroIntGrupoFiscalizadoField = value
                RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same flag-gated Integer pattern as nroIntGrupoFiscalizado, at position 28.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
                Me.nroIntItemFiscalizadoField = value
                RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntItemFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntItemFiscalizadoFieldSpecified = value
                RaisePropertyChanged("nroIntItemFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long gated by nroProcessoFptSpecified. A value of 0 is sent only if the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroProcessoFpt() As Long
            Get
                Return Me.nroProcessoFptField
            End Get
            Set
                Me.nroProcessoFptField = value
                RaisePropertyChanged("nroProcessoFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoFptSpecified() As Boolean
            Get
                Return Me.nroProcessoFptFieldSpecified
            End Get
            Set
                Me.nroProcessoFptFieldSpecified = value
                RaisePropertyChanged("nroProcessoFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Long-with-flag pattern, at position 30.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroProcessoKvin80Crva() As Long
            Get
                Return Me.nroProcessoKvin80CrvaField
            End Get
            Set
                Me.nroProcessoKvin80CrvaField = value
                RaisePropertyChanged("nroProcessoKvin80Crva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoKvin80CrvaSpecified() As Boolean
            Get
                Return Me.nroProcessoKvin80CrvaFieldSpecified
            End Get
            Set
                Me.nroProcessoKvin80CrvaFieldSpecified = value
                RaisePropertyChanged("nroProcessoKvin80CrvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer, so it is limited to Integer.MaxValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroQuilometragemCfc() As Integer
            Get
                Return Me.nroQuilometragemCfcField
            End Get
            Set
                Me.nroQuilometragemCfcField = value
                RaisePropertyChanged("nroQuilometragemCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroQuilometragemCfcSpecified() As Boolean
            Get
                Return Me.nroQuilometragemCfcFieldSpecified
            End Get
            Set
                Me.nroQuilometragemCfcFieldSpecified = value
                RaisePropertyChanged("nroQuilometragemCfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long with its own presence flag, at position 32.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nsuKcrd100Crd() As Long
            Get
                Return Me.nsuKcrd100CrdField
            End Get
            Set
                Me.nsuKcrd100CrdField = value
                RaisePropertyChanged("nsuKcrd100Crd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nsuKcrd100CrdSpecified() As Boolean
            Get
                Return Me.nsuKcrd100CrdFieldSpecified
            End Get
            Set
                Me.nsuKcrd100CrdFieldSpecified = value
                RaisePropertyChanged("nsuKcrd100CrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Four separate plate strings (Cfc, Crd, Crva, Fpt) are written in turn at positions 33 to
        ''' 36; each one is left out when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property placaCfc() As String
            Get
                Return Me.placaCfcField
            End Get
            Set
                Me.placaCfcField = value
                RaisePropertyChanged("placaCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property placaCrd() As String
            Get
                Return Me.placaCrdField
            End Get
            Set
                Me.placaCrdField = value
                RaisePropertyChanged("placaCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property placaCrva() As String
            Get
                Return Me.placaCrvaField
            End Get
            Set
                Me.placaCrvaField = value
                RaisePropertyChanged("placaCrva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property placaFpt() As String
            Get
                Return Me.placaFptField
            End Get
            Set
                Me.placaFptField = value
                RaisePropertyChanged("placaFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Assignments outside the SByte range fail in the setter's conversion before the field or
        ''' the event is touched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property situacaoKgid161Cfc() As SByte
            Get
                Return Me.situacaoKgid161CfcField
            End Get
            Set
                Me.situacaoKgid161CfcField = value
                RaisePropertyChanged("situacaoKgid161Cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' When deserializing, this becomes True only if a situacaoKgid161Cfc element was present
        ''' in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoKgid161CfcSpecified() As Boolean
            Get
                Return Me.situacaoKgid161CfcFieldSpecified
            End Get
            Set
                Me.situacaoKgid161CfcFieldSpecified = value
                RaisePropertyChanged("situacaoKgid161CfcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The ufDocIdent strings at positions 38 to 41 sit after the situacao element, not next to
        ''' the docIdent strings at positions 9 to 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property ufDocIdentCandCfc() As String
            Get
                Return Me.ufDocIdentCandCfcField
            End Get
            Set
                Me.ufDocIdentCandCfcField = value
                RaisePropertyChanged("ufDocIdentCandCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property ufDocIdentExamCfc() As String
            Get
                Return Me.ufDocIdentExamCfcField
            End Get
            Set
                Me.ufDocIdentExamCfcField = value
                RaisePropertyChanged("ufDocIdentExamCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property ufDocIdentInstrutorCfc() As String
            Get
                Return Me.ufDocIdentInstrutorCfcField
            End Get
            Set
                Me.ufDocIdentInstrutorCfcField = value
                RaisePropertyChanged("ufDocIdentInstrutorCfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property ufDocIdentIvd() As String
            Get
                Return Me.ufDocIdentIvdField
            End Get
            Set
                Me.ufDocIdentIvdField = value
                RaisePropertyChanged("ufDocIdentIvd")
            End Set
        End Property
        
        ''' <summary>
        ''' Written last, as repeated veiCriterioFiscalizacao elements; Nothing entries become nil
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("veiCriterioFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=42)>  _
        Public Property veiCriterioFiscalizacao() As criterioFiscalizacaoVeiED()
            Get
                Return Me.veiCriterioFiscalizacaoField
            End Get
            Set
                Me.veiCriterioFiscalizacaoField = value
                RaisePropertyChanged("veiCriterioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here to be told of changes. With no handlers attached, RaiseEvent in
        ''' Visual Basic does nothing, so setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with a literal name that must match its property's name exactly;
        ''' a misspelled name would still raise the event, but bound listeners would not react to
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run at once, on the setter's thread. An exception thrown by a handler
            ' escapes from the setter after the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
