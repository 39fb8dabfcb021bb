' Defines three XML-serializable data classes in one namespace. fiscalED holds an array of
' afastamentoFiscalED records, and each afastamentoFiscalED holds one motivoAfastamentoFiscalED;
' all three also carry a sessionED under dadosSessao. XmlSerializer reads and writes the public
' properties in the element order set by each Order value. The XmlIgnore'd Specified flags decide
' whether each value-type element is written, and they record whether that element was present
' when read. Every setter stores the field first and then raises PropertyChanged with the
' property's name, including for the flags; identifiers repeated between parent and child are
' independent copies that nothing keeps in step.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the fiscalED type itself, while its Unqualified child
    ''' elements are written in no namespace. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") makes the IDE open the class as code rather than in
    ''' a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class fiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for afastamentoFiscalList, kept by reference. A caller that later edits
        ''' the same array changes this object's contents without any PropertyChanged event.
        ''' </summary>
        Private afastamentoFiscalListField() As afastamentoFiscalED
        
        Private codOperSCAField As Long
        
        ''' <summary>
        ''' Each Long or Integer field is paired with a FieldSpecified Boolean, because a value type
        ''' cannot be Nothing; only the flag tells an absent element from one holding 0. On a new
        ''' instance both start as 0 and False, so nothing is written until a caller sets the flag.
        ''' </summary>
        Private codOperSCAFieldSpecified As Boolean
        
        Private cpfFiscalField As Long
        
        Private cpfFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao is a reference type, so Nothing already means absent and it needs no
        ''' Specified flag; XmlSerializer omits the element when this field is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings follow the same rule as dadosSessao: Nothing leaves the element out, while an
        ''' empty string still writes an empty email element.
        ''' </summary>
        Private emailField As String
        
        Private nomeFiscalField As String
        
        Private nroCelularField As Long
        
        Private nroCelularFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroMatriculaIdField As Long
        
        Private nroMatriculaIdFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        Private siglaClienteSCAField As String
        
        ''' <summary>
        ''' The five totDistribExpTipo counters are independent Integers. No code here derives one
        ''' from another, so a caller must set each value and its Specified flag itself.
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
        ''' Because XmlElement sits on an array, the list is written unwrapped: each item becomes
        ''' its own afastamentoFiscalList element directly under fiscalED, with no container
        ''' element. IsNullable:=true writes a Nothing entry as an element marked xsi:nil="true",
        ''' and a Nothing array writes no elements. For example, {a, Nothing, b} yields three
        ''' sibling elements, the middle one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("afastamentoFiscalList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentoFiscalList() As afastamentoFiscalED()
            Get
                Return Me.afastamentoFiscalListField
            End Get
            Set
                ' Replaces the whole array reference; changing an item inside the existing array
                ' later raises no event.
                Me.afastamentoFiscalListField = value
                ' Raised after the assignment, so a handler that reads afastamentoFiscalList sees
                ' the new array; it fires even when the same array is assigned again.
                Me.RaisePropertyChanged("afastamentoFiscalList")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires it on every serialized member and
        ''' writes elements in that sequence, here 0 to 15. The Specified properties take no Order
        ''' because XmlIgnore keeps them out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSCA() As Long
            Get
                ' Returns the field even when codOperSCASpecified is False, so a 0 read here may
                ' stand for an element that was absent.
                Return Me.codOperSCAField
            End Get
            Set
                ' Assigning the value does not set codOperSCASpecified. For example, storing 42
                ' while the flag stays False leaves codOperSCA out of the written XML.
                Me.codOperSCAField = value
                Me.RaisePropertyChanged("codOperSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer treats a public Boolean named after a member plus Specified as that
        ''' member's presence switch. On write, codOperSCA is emitted only when this flag is True;
        ''' on read, the flag is set to True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSCASpecified() As Boolean
            Get
                Return Me.codOperSCAFieldSpecified
            End Get
            Set
                Me.codOperSCAFieldSpecified = value
                ' Fires a notification separate from the codOperSCA one, so a listener sees a
                ' value change and a presence change as two events.
                Me.RaisePropertyChanged("codOperSCASpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Long, so it goes out as plain digits with no formatting and leading zeros are
        ''' lost: a source value of 01234 is written as 1234.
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
        ''' All three classes hold a sessionED here, each through its own reference; no code in
        ''' these classes copies a parent's dadosSessao into its children.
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
        ''' Also a Long, so the same rule applies: a number stored with leading zeros comes back
        ''' without them.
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
        ''' afastamentoFiscalED has a member with the same name; the two are separate fields, and
        ''' setting one never changes the other.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' The setter takes any Integer, negatives included; no range check is made before
                ' storing.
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
        ''' A String with no Specified flag, placed at Order 10 between seqAtu and the counters;
        ''' Nothing drops the element.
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
        ''' First of the five counters. Each one needs its matching Specified flag set to True
        ''' before it is written.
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
        ''' Not computed from the other counters. If those hold 2, 3, 0 and 1, this still returns
        ''' whatever was assigned, so it equals 6 only if the caller sets it so.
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
        ''' RaiseEvent on a VB event with no attached handler does nothing, so the setters also work
        ''' when no listener is present.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own members. A handler that
        ''' throws escapes from the calling setter after the field already holds the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of fiscalED.afastamentoFiscalList. Inside fiscalED it is written as an element
    ''' named afastamentoFiscalList, not under its own type name; it has the same attribute set and
    ''' notification pattern as fiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class afastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is a value type that defaults to 1/1/0001 00:00:00, which is why
        ''' dthFimFieldSpecified is needed to leave the end date out entirely.
        ''' </summary>
        Private dthFimField As Date
        
        Private dthFimFieldSpecified As Boolean
        
        Private dthInicioField As Date
        
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a whole motivoAfastamentoFiscalED object, while nroIntMotAfastFiscalField below
        ''' carries a same-named identifier on its own; neither is updated from the other.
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
        ''' SByte limits the value to -128 through 127, and XmlSerializer maps it to xs:byte.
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
        ''' Written as xs:dateTime. The Kind of the stored Date decides the suffix: Utc adds Z,
        ''' Local adds the machine's offset, and Unspecified adds none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFim() As Date
            Get
                Return Me.dthFimField
            End Get
            Set
                ' No check ties dthFim to dthInicio, so an end earlier than the start is stored as
                ' given.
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
        ''' Order 2 places this element after dthFim in the XML, so a reader expecting the start
        ''' element first must follow this sequence.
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
        ''' The element takes the property's name, motivoAfastamentoFiscalED. As a reference type it
        ''' is omitted when Nothing, with no Specified flag.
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
        ''' Free text with no length or content check; Nothing omits the element, and an empty
        ''' string writes an empty one.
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
        
        ''' <summary>
        ''' Independent of fiscalED.nroIntFiscal, even when this record sits in that fiscalED's
        ''' list; the caller must fill both.
        ''' </summary>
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
        
        ''' <summary>
        ''' Duplicates the identifier inside motivoAfastamentoFiscalED; the two values can differ,
        ''' since nothing here compares them.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' A checked conversion of an Integer such as 200 to SByte throws OverflowException
                ' before this setter runs, so no out-of-range value can reach the field.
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
        ''' Each instance has its own subscriber list, so each item in fiscalED's array must be
        ''' observed separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is Me, so a handler shared by several list items can tell which
            ' record changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reached only through afastamentoFiscalED.motivoAfastamentoFiscalED; it holds three strings,
    ''' one identifier and a session reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class motivoAfastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoObrigaDthFimField As String
        
        ''' <summary>
        ''' Kept as String, not Boolean, so whatever text the XML carries is stored unchanged; no
        ''' code here uses it to require dthFim on afastamentoFiscalED.
        ''' </summary>
        Private indObrigaDthFimField As String
        
        ''' <summary>
        ''' The only value type in this class, so it alone is paired with a Specified flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written only when nroIntMotAfastFiscalSpecified is True. For example, a value of 5 with
        ''' the flag left False leaves the element out.
        ''' </summary>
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
            ' Same pattern as in the other two classes: the event fires after the field changes,
            ' on every assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
