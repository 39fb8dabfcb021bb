' Defines four XML-serializable data classes that hold values only. Each property setter stores
' its value and then raises PropertyChanged. XmlSerializer reads and writes the elements in the
' fixed Order given on each property. For value-type members, a paired Specified flag marked
' XmlIgnore decides whether the element appears at all. cancelamentoFiscalizacaoED nests a
' motivoCancelamentoFiscalizacaoED, three of the classes each embed a sessionED, and
' dadosCredenciadoED carries seven repeated child arrays. No member validates, derives or
' cross-checks anything, so keeping related values consistent is up to the caller.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' XmlType puts the type in the namespace shown, but every element below is marked Unqualified,
    ''' so child elements are written with no namespace. Serializable allows runtime serialization
    ''' of the private fields. DebuggerStepThrough makes the debugger step over these accessors
    ''' instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class cancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for codUsuarioCancelamento. Its default of 0 cannot be told apart from a
        ''' real 0, which is why the Specified flag on the next field exists.
        ''' </summary>
        Private codUsuarioCancelamentoField As Long
        
        ''' <summary>
        ''' While this is False, which is the default for a new instance, XmlSerializer leaves out
        ''' the codUsuarioCancelamento element whatever the Long holds. When reading, the serializer
        ''' sets it True only if the element was present. Example: assigning codUsuarioCancelamento
        ''' = 42 without setting this flag writes no element, so the receiver gets nothing.
        ''' </summary>
        Private codUsuarioCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one need no Specified flag. A Nothing value is
        ''' simply not written, and a missing element leaves the field Nothing after reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
        
        Private nomeUsuarioCancelamentoField As String
        
        ''' <summary>
        ''' The Integer backing fields follow the same pattern as the Long above: they are 0 by
        ''' default and are emitted only when their paired Specified field is True.
        ''' </summary>
        Private nroIntCancFiscalizField As Integer
        
        Private nroIntCancFiscalizFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers 0 to 7 fix the element sequence for this class. Once any serialized member
        ''' carries Order, XmlSerializer requires it on all of them, so a property added without an
        ''' Order makes the type fail when the serializer is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codUsuarioCancelamento() As Long
            Get
                Return Me.codUsuarioCancelamentoField
            End Get
            Set
                ' The setter assigns and notifies unconditionally. Assigning the same value again
                ' still raises the event, and because XmlSerializer fills the object through these
                ' setters, reading a document also raises one notification for each element it
                ' finds.
                Me.codUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("codUsuarioCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with its value
        ''' purely by the name pattern member name + "Specified". If either property is renamed
        ''' alone, the pairing is lost and the value element is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuarioCancelamentoSpecified() As Boolean
            Get
                Return Me.codUsuarioCancelamentoFieldSpecified
            End Get
            Set
                Me.codUsuarioCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("codUsuarioCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the session reference raises PropertyChanged here. Changes made inside the
        ''' sessionED object itself do not raise this class's event.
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
        ''' Nothing omits the descricao element, while an empty string writes an empty element that
        ''' reads back as an empty string, so the two cases reach the receiver differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' The nested object carries its own nroIntMotCancFiscaliz, separate from this class's
        ''' nroIntMotCancFiscaliz at Order 7. Neither setter touches the other, and nothing here
        ''' keeps the two equal when both are sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoCancelamentoFiscalizacaoED() As motivoCancelamentoFiscalizacaoED
            Get
                Return Me.motivoCancelamentoFiscalizacaoEDField
            End Get
            Set
                Me.motivoCancelamentoFiscalizacaoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoFiscalizacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeUsuarioCancelamento() As String
            Get
                Return Me.nomeUsuarioCancelamentoField
            End Get
            Set
                Me.nomeUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("nomeUsuarioCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntCancFiscaliz is written only when nroIntCancFiscalizSpecified is True. Otherwise
        ''' the 0 default or any stored number stays local.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCancFiscaliz() As Integer
            Get
                Return Me.nroIntCancFiscalizField
            End Get
            Set
                Me.nroIntCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntCancFiscaliz")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag does not check the paired value. True with an untouched
        ''' nroIntCancFiscaliz sends an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancFiscalizSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntFiscalizacao also appears on dadosCredenciadoED. The two properties are unrelated
        ''' fields on different objects, and nothing here copies one into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotCancFiscaliz() As Integer
            Get
                Return Me.nroIntMotCancFiscalizField
            End Get
            Set
                Me.nroIntMotCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every flag here, this must be set to True by the caller after assigning
        ''' nroIntMotCancFiscaliz, or the number is not serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntMotCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntMotCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this event, including the Specified flags. Assigning a value and
        ''' then its flag therefore produces two notifications, each carrying a different property
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A new PropertyChangedEventArgs is built for each call. With no handlers attached,
        ''' RaiseEvent does nothing, so setters behave the same with or without listeners. The
        ''' property name arrives as a literal string, so renaming a property without updating its
        ''' string leaves listeners seeing the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a description, an id and seqAtu, the last two with Specified flags. The instance has
    ''' its own PropertyChanged event, so edits made through
    ''' cancelamentoFiscalizacaoED.motivoCancelamentoFiscalizacaoED do not raise the parent's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class motivoCancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Same value-plus-flag pattern as in cancelamentoFiscalizacaoED. The number here is
        ''' independent of the parent's copy with the same name.
        ''' </summary>
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu defaults to 0 and is emitted only when seqAtuFieldSpecified is True.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' This class's Order sequence starts again at 0. Element order is per type, so these
        ''' numbers do not interact with the parent class's Order values.
        ''' </summary>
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
        Public Property nroIntMotCancFiscaliz() As Integer
            Get
                Return Me.nroIntMotCancFiscalizField
            End Get
            Set
                Me.nroIntMotCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntMotCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntMotCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after nroIntMotCancFiscaliz because of Order 3, regardless of the order in which
        ''' a caller assigns the properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, a seqAtu assigned by the caller is silently not sent.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes, declared separately here because the classes share
        ''' no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups three kinds of value (Dth dates, NroIp strings, Usu longs), each with an Atu and an
    ''' Inc variant. The dates and longs carry Specified flags, and the strings rely on Nothing to
    ''' be left out. None of the other classes shown refers to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class controlePropriedades
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. That default is never written unless
        ''' ctrDthAtuSpecified is set, so a missing date and an unassigned one look the same to the
        ''' receiver.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' These strings are stored exactly as assigned, and no format is checked. Nothing omits
        ''' the element and an empty string sends an empty one.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Long, each with its own flag. Setting one flag does not
        ''' affect the other pair.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 to 5 sends the Atu date first, then the Inc date, then the IP strings, then the
        ''' user numbers, irrespective of how the fields are declared or assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' ctrDthAtuSpecified and ctrDthIncSpecified are independent. A caller sending both dates
        ''' must set both flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises a fresh notification for any property name given. Nothing checks that the name
        ''' matches a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest class, with 23 serialized elements in Order 0 through 22. Value types use
    ''' Specified flags, strings and sessionED are left out when Nothing, and seven arrays are
    ''' written as repeated sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' cep is numeric, so leading zeros cannot be held. For example, text "01234567" read into
        ''' it becomes 1234567 and is written back the same way.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codMunicipioSedeField As Integer
        
        Private codMunicipioSedeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short limits codRegional to the range -32,768 to 32,767. Incoming XML with a value
        ''' outside that range makes deserialization fail.
        ''' </summary>
        Private codRegionalField As Short
        
        Private codRegionalFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' dthValidadeCreden defaults to Date.MinValue and is sent only when
        ''' dthValidadeCredenSpecified is True.
        ''' </summary>
        Private dthValidadeCredenField As Date
        
        Private dthValidadeCredenFieldSpecified As Boolean
        
        Private enderecoField As String
        
        Private indResponsavelPresenteField As String
        
        ''' <summary>
        ''' The seven array fields start as Nothing, and no member ever allocates them, so code
        ''' reading a deserialized instance must allow for Nothing before iterating.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED
        
        Private listaProfisVincDesvincEDField() As profisVincDesvincED
        
        ''' <summary>
        ''' listaProfissionaisDesvinculados and listaProfissionaisVinculados share the
        ''' profisVincDesvincED element type with listaProfisVincDesvincED. Only their element names
        ''' tell them apart in the XML.
        ''' </summary>
        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED
        
        Private listaProfissionaisVinculadosField() As profisVincDesvincED
        
        Private listaVeicVincDesvincEDField() As veicVincDesvincED
        
        Private listaVeiculosDesvinculadosField() As veicVincDesvincED
        
        Private listaVeiculosVinculadosField() As veicVincDesvincED
        
        Private nomeField As String
        
        Private nomeFantasiaField As String
        
        Private nomeMunicipioField As String
        
        Private nomeMunicipioSedeField As String
        
        Private nomeRegionalField As String
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' telefone is a Long, which holds values above Integer's limit of 2,147,483,647. As a
        ''' number it cannot keep leading zeros or separators.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts cep first inside the element. A Specified flag set to False drops it
        ''' without changing the position of the elements that follow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for cep to be written. After reading, it is True only if a cep element was
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipioSede() As Integer
            Get
                Return Me.codMunicipioSedeField
            End Get
            Set
                Me.codMunicipioSedeField = value
                Me.RaisePropertyChanged("codMunicipioSede")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSedeSpecified() As Boolean
            Get
                Return Me.codMunicipioSedeFieldSpecified
            End Get
            Set
                Me.codMunicipioSedeFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSedeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codRegional is written after codMunicipioSede because of its Order. Both codes have
        ''' their own Specified flag, and neither is checked against nomeRegional or
        ''' nomeMunicipioSede.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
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
        
        ''' <summary>
        ''' Sent after dadosSessao and before the string fields. Its time part is serialized along
        ''' with the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidadeCreden() As Date
            Get
                Return Me.dthValidadeCredenField
            End Get
            Set
                Me.dthValidadeCredenField = value
                Me.RaisePropertyChanged("dthValidadeCreden")
            End Set
        End Property
        
        ''' <summary>
        ''' When False, dthValidadeCreden is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCredenSpecified() As Boolean
            Get
                Return Me.dthValidadeCredenFieldSpecified
            End Get
            Set
                Me.dthValidadeCredenFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCredenSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' indResponsavelPresente is a free string. No value set is enforced, and Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indResponsavelPresente() As String
            Get
                Return Me.indResponsavelPresenteField
            End Get
            Set
                Me.indResponsavelPresenteField = value
                Me.RaisePropertyChanged("indResponsavelPresente")
            End Set
        End Property
        
        ''' <summary>
        ''' No XmlArray attribute is applied, so each item becomes a listaPenalidadeED element
        ''' placed directly in this element, with no wrapper. IsNullable True writes a Nothing entry
        ''' as an element marked xsi:nil. Example: an array of two items whose second is Nothing
        ''' yields two listaPenalidadeED elements, the second nil. A Nothing array and an empty
        ''' array both write no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                Return Me.listaPenalidadeEDField
            End Get
            Set
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' The three profisVincDesvincED arrays at Order 9, 10 and 11 are separate. Nothing here
        ''' moves, filters or de-duplicates items between them, so one object placed in two arrays
        ''' is serialized twice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaProfisVincDesvincED() As profisVincDesvincED()
            Get
                Return Me.listaProfisVincDesvincEDField
            End Get
            Set
                Me.listaProfisVincDesvincEDField = value
                Me.RaisePropertyChanged("listaProfisVincDesvincED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaProfissionaisDesvinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisDesvinculadosField
            End Get
            Set
                Me.listaProfissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisDesvinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaProfissionaisVinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisVinculadosField
            End Get
            Set
                Me.listaProfissionaisVinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisVinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' The vehicle arrays at Order 12 to 14 follow the same flattened, nullable-item rule as
        ''' the professional arrays and are just as unconnected to each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                Me.listaVeicVincDesvincEDField = value
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property listaVeiculosVinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosVinculadosField
            End Get
            Set
                Me.listaVeiculosVinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosVinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' The five strings nome through nomeRegional at Order 15 to 19 have no flags. Each is
        ''' written only when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeRegional() As String
            Get
                Return Me.nomeRegionalField
            End Get
            Set
                Me.nomeRegionalField = value
                Me.RaisePropertyChanged("nomeRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntDadosCredenciado is the record's own number, sent only when its flag is True. No
        ''' member assigns it automatically.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Distinct from cancelamentoFiscalizacaoED.nroIntFiscalizacao, and needs its own flag set
        ''' before it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for telefone to be written. A stored number is otherwise dropped silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each of the four classes declares its own copy of this helper, so any change to how
        ''' notifications are raised has to be made in all of them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
