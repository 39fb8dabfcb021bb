' Defines three data classes that XmlSerializer maps to and from XML messages: an evaluation
' record (avaliacaoED), one fiscalization criterion (criterioFiscalizacaoCrdED) and that
' criterion's destination types (crdTipoDestinoCriterioED). An avaliacaoED holds a
' criterioFiscalizacaoCrdED in crdCriterioFiscalizacaoED, which holds an array of
' crdTipoDestinoCriterioED, so a serialized evaluation nests the other two as child elements.
' Every property follows one pattern: the getter returns a private backing field and the setter
' stores the value and then raises PropertyChanged with the property's own name, so data-bound
' views can follow edits. Each value-type element has a companion ...Specified Boolean, kept out
' of the XML, that decides whether the element is written at all. Option Strict On means an
' Integer cannot be assigned to the Short or SByte properties without an explicit conversion such
' as CShort.
Option Strict On
Option Explicit On


Namespace CredenciadoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class avaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Text element. When it is Nothing the serializer leaves the ajuda element out, and an
        ''' incoming message without that element leaves the field Nothing.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Short maps to the schema short type, so only -32768 through 32767 fit. Its default of 0
        ''' cannot be told apart from an absent element, which is why a Specified flag sits beside
        ''' it.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        ''' <summary>
        ''' Presence flag for codGddTipoAvaliacaoField. XmlSerializer writes the element only while
        ''' this flag is True and sets it True when it reads the element, so a value of 0 with the
        ''' flag False means no element, not zero.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested child object. Reference-typed members have no Specified flag because Nothing
        ''' already means the element is left out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Holds a criterioFiscalizacaoCrdED, which has its own nroIntCritFiscCrd beside
        ''' nroIntCritFiscCrdField here. No code in these classes keeps the two numbers in step, so
        ''' a caller that sets one must set the other itself.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' criterioFiscDenunciaEDField and the next few members each hold a different criterion
        ''' object and each has a matching nroIntCritFisc... number further down. Nothing in the
        ''' class requires only one of them to be filled, or links an object to its number.
        ''' </summary>
        Private criterioFiscDenunciaEDField As criterioFiscDenunciaED
        
        Private criterioFiscFptEDField As criterioFiscFptED
        
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        ''' <summary>
        ''' Session data. The sessionED type appears in all three classes and each class keeps its
        ''' own reference, so setting it on a parent does not set it on nested children.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoCriterioField As String
        
        ''' <summary>
        ''' Backing array for destino. The serializer writes one destino element per item with no
        ''' wrapping element, and an array that is Nothing writes none.
        ''' </summary>
        Private destinoField() As destinoED
        
        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED
        
        ''' <summary>
        ''' Backing array for historicoAvaliacaoED, serialized like destinoField as repeated sibling
        ''' elements.
        ''' </summary>
        Private historicoAvaliacaoEDField() As historicoAvaliacaoED
        
        ''' <summary>
        ''' Each nroInt...Field from here on maps to the schema int type, and the ...FieldSpecified
        ''' flag after it decides whether the element is written.
        ''' </summary>
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The number for the criterioFiscalizacaoCredenciadoEDField object. The property name is
        ''' shortened to nroIntCritFiscCreden, and that shortened name is the XML element name.
        ''' </summary>
        Private nroIntCritFiscCredenField As Integer
        
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private nroIntCritFiscFptField As Integer
        
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntItemFiscalizadoField As Integer
        
        Private nroIntItemFiscalizadoFieldSpecified As Boolean
        
        Private nroIntSubCritAssocCritField As Integer
        
        Private nroIntSubCritAssocCritFieldSpecified As Boolean
        
        Private nroIntTipoGrauField As Integer
        
        Private nroIntTipoGrauFieldSpecified As Boolean
        
        Private nroIntTipoResultadoField As Integer
        
        Private nroIntTipoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class ties subCritAssocCritEDField, tipoGrauEDField or
        ''' tipoResultadoEDField to nroIntSubCritAssocCritField, nroIntTipoGrauField or
        ''' nroIntTipoResultadoField, so callers keep each object and its number consistent.
        ''' </summary>
        Private subCritAssocCritEDField As subCritAssocCritED
        
        Private tipoGrauEDField As tipoGrauED
        
        Private tipoResultadoEDField As tipoResultadoED
        
        ''' <summary>
        ''' Last element in the sequence (Order 26). Nothing omits it.
        ''' </summary>
        Private veiCriterioFiscalizacaoEDField As criterioFiscalizacaoVeiED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                ' The Order value on each element-mapped property fixes its position in the XML
                ' sequence, 0 through 26 in this class. Once any member has an Order,
                ' XmlSerializer requires all element-mapped members to have one, and it fails when
                ' the serializer is built if two share a value.
                Return Me.ajudaField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads ajuda back
                ' sees the new text.
                Me.ajudaField = value
                ' Fires on every assignment, even when the new text equals the old, because the
                ' setter makes no comparison.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                ' Returns 0 both when the element carried 0 and when it was absent. Check
                ' codGddTipoAvaliacaoSpecified to tell the two apart.
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                ' Assigning here leaves codGddTipoAvaliacaoSpecified unchanged. Setting
                ' codGddTipoAvaliacao = 5 while the flag is still False sends no
                ' codGddTipoAvaliacao element at all.
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with
                ' codGddTipoAvaliacao through the Specified suffix, so renaming either property
                ' breaks the pairing.
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                ' The deserializer sets this True when the element appears in incoming XML. Before
                ' serializing, callers must set it themselves.
                Me.codGddTipoAvaliacaoFieldSpecified = value
                ' A flag change raises its own event under its own name, so setting both a value
                ' and its flag gives listeners two separate notifications.
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                ' Nothing means no controlePropriedades element is written. An object is
                ' serialized as a nested element in position 2, with an unqualified (prefix-free)
                ' element name.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                ' Returns the stored object itself, so editing its properties raises
                ' PropertyChanged on that child object, not on this avaliacaoED.
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                ' Replacing the whole child raises the event here. Swapping in Nothing removes the
                ' element from the next serialization.
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property criterioFiscDenunciaED() As criterioFiscDenunciaED
            Get
                ' No name is given in the attribute, so the element name is the property name,
                ' criterioFiscDenunciaED.
                Return Me.criterioFiscDenunciaEDField
            End Get
            Set
                Me.criterioFiscDenunciaEDField = value
                Me.RaisePropertyChanged("criterioFiscDenunciaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property criterioFiscFptED() As criterioFiscFptED
            Get
                Return Me.criterioFiscFptEDField
            End Get
            Set
                Me.criterioFiscFptEDField = value
                Me.RaisePropertyChanged("criterioFiscFptED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The session object goes out as the dadosSessao element. Sharing one sessionED
                ' instance between several records means an edit through any of them is seen by
                ' all.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricaoCriterio() As String
            Get
                ' Criterion description text, a separate value from the descricao inside
                ' crdCriterioFiscalizacaoED. Nothing copies one into the other.
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("destino", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property destino() As destinoED()
            Get
                ' Returns the stored array itself. Replacing an item in it changes the data
                ' without an event, because PropertyChanged fires only when the whole array is
                ' assigned through the setter.
                Return Me.destinoField
            End Get
            Set
                ' IsNullable:=True here means a Nothing item inside the array is written as an
                ' empty destino element marked xsi:nil instead of being skipped.
                Me.destinoField = value
                Me.RaisePropertyChanged("destino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property habCriterioFiscalizacaoED() As criterioFiscalizacaoHabED
            Get
                Return Me.habCriterioFiscalizacaoEDField
            End Get
            Set
                Me.habCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                ' Same array rules as destino: each item becomes a historicoAvaliacaoED element,
                ' Nothing items become nil elements, and in-place edits raise no event.
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                ' Example: nroIntAvaliacao = 42 with nroIntAvaliacaoSpecified left False
                ' serializes with no nroIntAvaliacao element. Setting the flag True as well writes
                ' the element with 42.
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                ' Setting this False while nroIntAvaliacao keeps a value drops the element from
                ' output but keeps the number in memory.
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                ' Reading 0 here while nroIntCritFiscCrdSpecified is False means the number was
                ' absent, not zero.
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                ' Same value and flag rules as the other nroInt numbers, under the element name
                ' nroIntCritFiscCreden.
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                ' Number matching criterioFiscDenunciaED. It is stored and notified on its own,
                ' never derived from that object.
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                ' Number matching criterioFiscFptED, with the same Specified rule as the numbers
                ' above.
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                ' Number matching habCriterioFiscalizacaoED, with its own Specified flag.
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                ' Number matching veiCriterioFiscalizacaoED, with its own Specified flag.
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                ' Item number with the usual Specified pairing. Order 19 places it between
                ' nroIntCritFiscVei and nroIntSubCritAssocCrit.
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                ' Number matching subCritAssocCritED.
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCritAssocCritSpecified() As Boolean
            Get
                Return Me.nroIntSubCritAssocCritFieldSpecified
            End Get
            Set
                Me.nroIntSubCritAssocCritFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntTipoGrau() As Integer
            Get
                ' Number matching tipoGrauED. Reading it with the flag False gives 0 even if
                ' tipoGrauED holds an object.
                Return Me.nroIntTipoGrauField
            End Get
            Set
                Me.nroIntTipoGrauField = value
                Me.RaisePropertyChanged("nroIntTipoGrau")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoGrauSpecified() As Boolean
            Get
                Return Me.nroIntTipoGrauFieldSpecified
            End Get
            Set
                Me.nroIntTipoGrauFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoGrauSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntTipoResultado() As Integer
            Get
                ' Number matching tipoResultadoED, under the same presence rule.
                Return Me.nroIntTipoResultadoField
            End Get
            Set
                Me.nroIntTipoResultadoField = value
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set
                Me.nroIntTipoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoResultadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property subCritAssocCritED() As subCritAssocCritED
            Get
                ' Nested object returned as stored. Changes made inside it raise events only on
                ' that object.
                Return Me.subCritAssocCritEDField
            End Get
            Set
                Me.subCritAssocCritEDField = value
                Me.RaisePropertyChanged("subCritAssocCritED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoGrauED() As tipoGrauED
            Get
                ' Nested object written at Order 24. Nothing omits it.
                Return Me.tipoGrauEDField
            End Get
            Set
                Me.tipoGrauEDField = value
                Me.RaisePropertyChanged("tipoGrauED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoResultadoED() As tipoResultadoED
            Get
                ' Nested object written at Order 25. Nothing omits it.
                Return Me.tipoResultadoEDField
            End Get
            Set
                Me.tipoResultadoEDField = value
                Me.RaisePropertyChanged("tipoResultadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                ' Last element of the avaliacaoED sequence. A new element would need Order 27 or
                ' later, or renumbering, to keep the positions unique.
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so binding code can subscribe. Every setter in the
        ''' class reaches it through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can report its own properties through the same event.
        ''' propertyName is passed on unchecked, so it must match a property name exactly for
        ''' bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the setter's thread, so an exception in a handler escapes the setter after its field
            ' has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class criterioFiscalizacaoCrdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Help text, first in this type's sequence (Order 0). Nothing omits it.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte maps to the schema byte type, range -128 through 127. With Option Strict On,
        ''' assigning an Integer needs CSByte, and CSByte(200) throws OverflowException.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        ''' <summary>
        ''' Presence flag for codGddNaturezaInfrField, read and set by XmlSerializer like the other
        ''' Specified flags.
        ''' </summary>
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same type and pairing as avaliacaoED.codGddTipoAvaliacao but a separate copy. Nothing
        ''' copies one into the other.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of crdTipoDestinoCriterioED items. Each item also carries a nroIntCritFiscCrd, and
        ''' nothing in this class fills that from nroIntCritFiscCrdField.
        ''' </summary>
        Private crdTipoDestinoCriterioEDField() As crdTipoDestinoCriterioED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Indicator held as String, so the serializer passes through whatever text arrives.
        ''' Nothing omits the element.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' A second text indicator under the same rule: Nothing omits the element.
        ''' </summary>
        Private indRelatorioProcessoFisicoField As String
        
        ''' <summary>
        ''' Criterion number. Its element is written only while nroIntCritFiscCrdFieldSpecified is
        ''' True.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' temAvaliacao defaults to False, which is also a legal value, so
        ''' temAvaliacaoFieldSpecified is the only way to tell False from absent.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte status code with the same -128 to 127 range as codGddNaturezaInfrField, paired
        ''' with its own Specified flag.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                ' Raised on every assignment, with no comparison to the old text.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                ' Returns 0 when the element was absent. Check codGddNaturezaInfrSpecified before
                ' using the value.
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                ' Assigning does not set codGddNaturezaInfrSpecified. Both must be set for the
                ' value to be written.
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. The Specified suffix is how the
                ' serializer pairs it with codGddNaturezaInfr.
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                ' Changing this copy does not touch the codGddTipoAvaliacao of any avaliacaoED
                ' that holds this criterion.
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdTipoDestinoCriterioED() As crdTipoDestinoCriterioED()
            Get
                ' Returns the stored array itself. Item edits raise no PropertyChanged, and only
                ' assigning a new array does.
                Return Me.crdTipoDestinoCriterioEDField
            End Get
            Set
                ' IsNullable:=True means Nothing items are written as nil crdTipoDestinoCriterioED
                ' elements, and a Nothing array writes no elements.
                Me.crdTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("crdTipoDestinoCriterioED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Separate sessionED reference from the parent avaliacaoED's dadosSessao.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                ' Description text, written at Order 5. Nothing omits it.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                ' Text indicator written at Order 6. Nothing omits it.
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indRelatorioProcessoFisico() As String
            Get
                ' Text indicator written at Order 7. Nothing omits it.
                Return Me.indRelatorioProcessoFisicoField
            End Get
            Set
                Me.indRelatorioProcessoFisicoField = value
                Me.RaisePropertyChanged("indRelatorioProcessoFisico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                ' Returns 0 when the element was absent. nroIntCritFiscCrdSpecified tells absent
                ' from zero.
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                ' Flag for nroIntCritFiscCrd, kept out of the XML.
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property temAvaliacao() As Boolean
            Get
                ' Returns False both for an explicit false and for a missing element.
                ' temAvaliacaoSpecified tells them apart.
                Return Me.temAvaliacaoField
            End Get
            Set
                ' Example: temAvaliacao = True with temAvaliacaoSpecified False sends no
                ' temAvaliacao element, so the receiver never sees True.
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                ' The serializer sets this True on read when temAvaliacao is present in the
                ' message.
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Returns 0 when absent. tpSituacaoSpecified tells absent from a real 0.
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                ' Flag for tpSituacao, last in this class's sequence of paired members.
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event from the one on avaliacaoED. Listeners on a parent do not hear changes
        ''' made inside this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same behaviour as avaliacaoED.RaisePropertyChanged: it does nothing without
            ' handlers, and an exception from a handler reaches the setter's caller after the
            ' field has changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class crdTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short destination code, range -32768 through 32767, written only while
        ''' codGddTipoDestinoFieldSpecified is True.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its own sessionED reference, independent of the criterion that holds this item.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The criterion number, stored per item. Nothing sets it from the
        ''' criterioFiscalizacaoCrdED that owns the array.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' This item's own number, with its own Specified flag.
        ''' </summary>
        Private nroIntTipoDestinoCritCrdField As Integer
        
        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                ' Returns 0 when the element was absent. Check codGddTipoDestinoSpecified.
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. It pairs with codGddTipoDestino
                ' through the Specified suffix.
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Written at Order 1, between codGddTipoDestino and nroIntCritFiscCrd.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                ' With nroIntCritFiscCrdSpecified False this reads 0 and is not written, whatever
                ' the parent's number is.
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                ' Last element of this type's sequence (Order 3).
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set
                ' Assigning does not set nroIntTipoDestinoCritCrdSpecified. Both must be set for
                ' the number to be written.
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                ' The deserializer sets this True when nroIntTipoDestinoCritCrd is present.
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item has its own event. Editing an item notifies only that item's listeners,
        ''' not the owning criterion.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises synchronously with the given name, and does nothing when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
