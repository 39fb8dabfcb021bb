' Three XML-serializable data classes that carry values for a web service contract, each mapping
' its public properties to unqualified child elements in a fixed order within one XML namespace.
' Every property is a plain getter over a private backing field and a setter that stores the value
' and then raises PropertyChanged with the property's own name, so bound views or other listeners
' see each assignment. Value-typed members come with a companion Boolean whose name ends in
' Specified, which XmlSerializer consults to decide whether the element is written and sets when
' the element is read. Nothing is validated or computed; the classes only hold state passed
' between the serializer and their callers.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Holds a session object, two String values and three numeric values, each numeric one paired
    ''' with a Specified flag. The Strings and dadosSessao need no flag because XmlSerializer simply
    ''' leaves out an element whose reference value is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class individuoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The same sessionED-typed element appears in all three classes, at Order 0 here and in
        ''' subCriterioFiscED but at Order 1 in tipoProcessoCriterioED, so it is not always the
        ''' first child on the wire.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CategAtualField As String
        
        Private k251CodIndivField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance writes no k251CodIndiv element even though the field
        ''' holds 0. On reading, the serializer sets it True only when the element was present,
        ''' which lets callers tell an explicit 0 from a missing value.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values run 0 to 5 across this class and fix the element sequence. XmlSerializer
        ''' rejects a type in which some serialized members carry Order and others do not, so any
        ''' added property needs its own Order, and renumbering changes the sequence the other side
        ''' expects. Unqualified form writes the child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event is raised after the field is stored, so a handler that reads the
                ' property back sees the new value. It fires on every assignment, even when the
                ' new value equals the old one.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CategAtual() As String
            Get
                Return Me.k251CategAtualField
            End Get
            Set
                Me.k251CategAtualField = value
                Me.RaisePropertyChanged("k251CategAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
        ''' k251CodIndiv purely by name, so renaming one without the other silently drops the link
        ''' and the value is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                ' Assigning k251CodIndiv does not change this flag. For example, setting
                ' k251CodIndiv to 42 while this stays False sends no element at all; callers must
                ' make both assignments.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Long, so values above 2147483647 round-trip here, unlike the Integer-typed
        ''' k251CodIndiv and k251SamdValid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as k251CodIndivSpecified: k251Registro is written only while this is
        ''' True, and a received message without the element leaves it False with the field at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of this type at Order 5; a new element placed after it needs Order 6 or
        ''' higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for the Specified flags as well, so a caller who sets a value and then its flag
        ''' produces two notifications, one per property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can notify for its own properties. The name passed in is a
        ''' plain string literal in each setter, which the compiler does not check, so renaming a
        ''' property means updating that literal too or listeners will watch the wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is the sender. A VB RaiseEvent does nothing when no handler is attached, so no
            ' null check is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds eleven elements at Order 0 to 10. Besides the reference-typed dadosSessao and
    ''' descricao, all nine members are value types (four Integers, three Booleans, two SBytes), and
    ''' each has its own Specified flag that has to be set separately before that element is
    ''' serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class subCriterioFiscED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing description is omitted from the XML rather than sent as an empty element; an
        ''' empty string is written as an empty element.
        ''' </summary>
        Private descricaoField As String
        
        Private nroIntCriterioField As Integer
        
        ''' <summary>
        ''' Like every Specified field in this file, it is independent of its value field and is
        ''' changed only through its own property or by the serializer.
        ''' </summary>
        Private nroIntCriterioFieldSpecified As Boolean
        
        Private nroIntCriterioFixoField As Integer
        
        Private nroIntCriterioFixoFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' With its flag, this Boolean has three observable states: element absent (flag False),
        ''' element true, and element false. A caller that only assigns True without setting
        ''' possuiAssociacaoSpecified sends nothing.
        ''' </summary>
        Private possuiAssociacaoField As Boolean
        
        Private possuiAssociacaoFieldSpecified As Boolean
        
        Private possuiAssociacaoAtivaField As Boolean
        
        Private possuiAssociacaoAtivaFieldSpecified As Boolean
        
        Private possuiAvaliacaoField As Boolean
        
        Private possuiAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte matches the XML Schema byte type, range -128 to 127. Converting a wider value such
        ''' as 200 into this property raises OverflowException under VB's default checked
        ''' conversion.
        ''' </summary>
        Private tipoAssociacaoField As SByte
        
        Private tipoAssociacaoFieldSpecified As Boolean
        
        Private tipoProcessoField As Integer
        
        Private tipoProcessoFieldSpecified As Boolean
        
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
        ''' Each of the three nroInt numbers here has its own flag; setting nroIntCriterio does not
        ''' mark nroIntCriterioFixo or nroIntSubCriterioFisc as specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCriterio() As Integer
            Get
                Return Me.nroIntCriterioField
            End Get
            Set
                Me.nroIntCriterioField = value
                Me.RaisePropertyChanged("nroIntCriterio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFieldSpecified
            End Get
            Set
                Me.nroIntCriterioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCriterioFixo() As Integer
            Get
                Return Me.nroIntCriterioFixoField
            End Get
            Set
                Me.nroIntCriterioFixoField = value
                Me.RaisePropertyChanged("nroIntCriterioFixo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioFixoSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFixoFieldSpecified
            End Get
            Set
                Me.nroIntCriterioFixoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioFixoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntSubCriterioFisc() As Integer
            Get
                Return Me.nroIntSubCriterioFiscField
            End Get
            Set
                Me.nroIntSubCriterioFiscField = value
                Me.RaisePropertyChanged("nroIntSubCriterioFisc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCriterioFiscSpecified() As Boolean
            Get
                Return Me.nroIntSubCriterioFiscFieldSpecified
            End Get
            Set
                Me.nroIntSubCriterioFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property possuiAssociacao() As Boolean
            Get
                Return Me.possuiAssociacaoField
            End Get
            Set
                Me.possuiAssociacaoField = value
                Me.RaisePropertyChanged("possuiAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' possuiAssociacaoAtiva is a separate element from possuiAssociacao, and nothing here
        ''' keeps the two consistent; either can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property possuiAssociacaoAtiva() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaField
            End Get
            Set
                Me.possuiAssociacaoAtivaField = value
                Me.RaisePropertyChanged("possuiAssociacaoAtiva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoAtivaSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoAtivaFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoAtivaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property possuiAvaliacao() As Boolean
            Get
                Return Me.possuiAvaliacaoField
            End Get
            Set
                Me.possuiAvaliacaoField = value
                Me.RaisePropertyChanged("possuiAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAvaliacaoSpecified() As Boolean
            Get
                Return Me.possuiAvaliacaoFieldSpecified
            End Get
            Set
                Me.possuiAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while tipoAssociacaoSpecified is True. A received message without the
        ''' element leaves the field at 0, which can be told apart from an explicit 0 only through
        ''' the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoAssociacao() As SByte
            Get
                Return Me.tipoAssociacaoField
            End Get
            Set
                Me.tipoAssociacaoField = value
                Me.RaisePropertyChanged("tipoAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoAssociacaoSpecified() As Boolean
            Get
                Return Me.tipoAssociacaoFieldSpecified
            End Get
            Set
                Me.tipoAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoAssociacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer, unlike tipoProcessoCriterioED, which carries both a nested
        ''' tipoProcessoED object and a separate tipoProcessoKvin83d number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoProcesso() As Integer
            Get
                Return Me.tipoProcessoField
            End Get
            Set
                Me.tipoProcessoField = value
                Me.RaisePropertyChanged("tipoProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoSpecified() As Boolean
            Get
                Return Me.tipoProcessoFieldSpecified
            End Get
            Set
                Me.tipoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of this type at Order 10. tpSituacao also exists in tipoProcessoCriterioED,
        ''' but at Order 6 and with its own field and flag.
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
        ''' Each class declares its own event, so a handler attached to one instance hears only
        ''' assignments made on that instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in individuoED, duplicated per class because the classes share no base
        ''' type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds eight elements at Order 0 to 7, with ajuda first, so dadosSessao comes second here.
    ''' The two nested objects, tipoProcessoED and veiCriterioFiscalizacaoED, have no Specified
    ''' flags and are written whenever they are not Nothing, while the four value-typed members each
    ''' depend on their own flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class tipoProcessoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing ajuda is omitted from the XML; because it sits at Order 0, omitting it makes
        ''' dadosSessao the first child element.
        ''' </summary>
        Private ajudaField As String
        
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscVeiField As Integer
        
        ''' <summary>
        ''' Set by the serializer only when the nroIntCritFiscVei element was present in the input;
        ''' a caller building a request must set it True for nroIntCritFiscVei to be sent.
        ''' </summary>
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object serialized as a child element containing its own members; assigning
        ''' Nothing removes the element from the output entirely.
        ''' </summary>
        Private tipoProcessoEDField As tipoProcessoED
        
        ''' <summary>
        ''' Held separately from the tipoProcessoED object; no code here keeps the two in step, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Private tipoProcessoKvin83dField As Integer
        
        Private tipoProcessoKvin83dFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last element of this type (Order 7); like tipoProcessoED it is written only when not
        ''' Nothing and has no Specified flag.
        ''' </summary>
        Private veiCriterioFiscalizacaoEDField As criterioFiscalizacaoVeiED
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
                Me.nroIntTpProcCritVeiField = value
                Me.RaisePropertyChanged("nroIntTpProcCritVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritVeiSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritVeiFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, which VB allows; the element name on the
        ''' wire is also tipoProcessoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoProcessoED() As tipoProcessoED
            Get
                Return Me.tipoProcessoEDField
            End Get
            Set
                Me.tipoProcessoEDField = value
                Me.RaisePropertyChanged("tipoProcessoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while tipoProcessoKvin83dSpecified is True, regardless of whether
        ''' tipoProcessoED is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoProcessoKvin83d() As Integer
            Get
                Return Me.tipoProcessoKvin83dField
            End Get
            Set
                Me.tipoProcessoKvin83dField = value
                Me.RaisePropertyChanged("tipoProcessoKvin83d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoKvin83dSpecified() As Boolean
            Get
                Return Me.tipoProcessoKvin83dFieldSpecified
            End Get
            Set
                Me.tipoProcessoKvin83dFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoKvin83dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same SByte range of -128 to 127 applies here as in subCriterioFiscED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' Assigning a new object raises PropertyChanged for this property only; changes made later
        ''' to the nested object's own members do not raise this class's event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called from every setter in this class, including the two nested-object properties and
        ''' the Specified flags.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
