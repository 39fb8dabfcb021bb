' Defines four data classes that XmlSerializer reads and writes as elements of one XML namespace:
' cancelamentoFiscalizacaoED, which embeds a motivoCancelamentoFiscalizacaoED;
' controlePropriedades, a group of creation and update stamps; and dadosCredenciadoED, which
' carries arrays of penalidadeED, profisVincDesvincED and veicVincDesvincED items. Each class
' keeps its values in private fields behind properties. Every setter stores the value and then
' raises PropertyChanged with the property's name. For value-typed members, XmlSerializer reads a
' matching Specified flag to decide whether the element is written, and sets that flag to True
' when it reads the element. A caller building an instance must therefore set both the value and
' its flag. The element order on the wire comes from each property's Order number.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Partial Public Class cancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the codUsuarioCancelamento element, the first of this class's eight
        ''' ordered elements (0 to 7). It is a 64-bit Long, so values up to
        ''' 9,223,372,036,854,775,807 round-trip. It stays 0 until assigned.
        ''' </summary>
        Private codUsuarioCancelamentoField As Long
        
        ''' <summary>
        ''' Starts False, so a new instance omits codUsuarioCancelamento from the XML even after the
        ''' value is set. This flag is the only way to tell a received 0 from an absent element:
        ''' XmlSerializer sets it True only when the element is present.
        ''' </summary>
        Private codUsuarioCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified flag pairs with this member; whether its element appears depends on the
        ''' value alone.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A String has no Specified flag, so XmlSerializer simply leaves the descricao element out
        ''' when this is Nothing.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds a whole nested reason object. Its own nroIntMotCancFiscaliz is separate from this
        ''' class's nroIntMotCancFiscaliz field, and nothing here copies one into the other.
        ''' </summary>
        Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
        
        Private nomeUsuarioCancelamentoField As String
        
        ''' <summary>
        ''' Integer range is -2,147,483,648 to 2,147,483,647. XML text outside that range makes
        ''' deserialization throw instead of wrapping.
        ''' </summary>
        Private nroIntCancFiscalizField As Integer
        
        ''' <summary>
        ''' Like the other Specified fields, this must be set True by the caller, or
        ''' nroIntCancFiscaliz is not sent.
        ''' </summary>
        Private nroIntCancFiscalizFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        ''' <summary>
        ''' Pairs with nroIntFiscalizacaoField. The same element name also appears on
        ''' dadosCredenciadoED, but the two classes store it independently.
        ''' </summary>
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMotCancFiscalizField As Integer
        
        ''' <summary>
        ''' The last of the four value-type flags in this class; every other serialized member here
        ''' is a String or an object.
        ''' </summary>
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codUsuarioCancelamento() As Long
            Get
                Return Me.codUsuarioCancelamentoField
            End Get
            Set
                Me.codUsuarioCancelamentoField = value
                ' Raised after the field is written, so a handler reading codUsuarioCancelamento
                ' already sees the new value. It fires on every assignment, including one that
                ' repeats the current value.
                Me.RaisePropertyChanged("codUsuarioCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuarioCancelamentoSpecified() As Boolean
            Get
                Return Me.codUsuarioCancelamentoFieldSpecified
            End Get
            Set
                Me.codUsuarioCancelamentoFieldSpecified = value
                ' The flag gets its own notification under the name
                ' codUsuarioCancelamentoSpecified. Assigning codUsuarioCancelamento never changes
                ' this flag, and assigning the flag never changes the value.
                Me.RaisePropertyChanged("codUsuarioCancelamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored sessionED as held, with no copy made. XmlSerializer writes
                ' this element second (Order 1), between codUsuarioCancelamento and descricao.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                ' Whatever string was last assigned is returned unchanged; no trimming or length
                ' check happens here.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoCancelamentoFiscalizacaoED() As motivoCancelamentoFiscalizacaoED
            Get
                Return Me.motivoCancelamentoFiscalizacaoEDField
            End Get
            Set
                ' Replacing the nested object raises PropertyChanged on this instance. Later edits
                ' made through the nested object's own setters raise that object's event, not this
                ' one's.
                Me.motivoCancelamentoFiscalizacaoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeUsuarioCancelamento() As String
            Get
                ' nomeUsuarioCancelamento is carried alongside the numeric codUsuarioCancelamento,
                ' and neither setter updates the other.
                Return Me.nomeUsuarioCancelamentoField
            End Get
            Set
                Me.nomeUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("nomeUsuarioCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCancFiscaliz() As Integer
            Get
                Return Me.nroIntCancFiscalizField
            End Get
            Set
                ' Values are stored as given. Negative numbers and 0 are accepted, and only the
                ' Specified flag controls whether they are sent.
                Me.nroIntCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntCancFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' XmlSerializer fills this through the setter during deserialization. The event
                ' therefore fires per element read, but a freshly created instance has no handlers
                ' yet.
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotCancFiscaliz() As Integer
            Get
                Return Me.nroIntMotCancFiscalizField
            End Get
            Set
                ' Writing this number does not touch
                ' motivoCancelamentoFiscalizacaoED.nroIntMotCancFiscaliz, which is serialized in
                ' the nested element.
                Me.nroIntMotCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntMotCancFiscalizFieldSpecified
            End Get
            Set
                ' Set True when the top-level nroIntMotCancFiscaliz should be emitted. The nested
                ' object's copy has its own flag.
                Me.nroIntMotCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A field-like event. When nothing has subscribed, RaiseEvent does nothing, so raising it
        ''' costs no more than building the argument object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name as a literal string. A renamed property must
        ''' also get its string renamed, or bindings keyed on the property name stop updating. Each
        ''' call allocates a new PropertyChangedEventArgs.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Partial Public Class motivoCancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of four ordered elements (0 to 3): dadosSessao, descricao, nroIntMotCancFiscaliz
        ''' and seqAtu. Only the two Integers carry Specified flags.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Stands alone in this class. When the object is nested inside cancelamentoFiscalizacaoED,
        ''' the parent's same-named field is a separate value.
        ''' </summary>
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing store for seqAtu. It defaults to 0, and it is sent only when
        ''' seqAtuFieldSpecified is True.
        ''' </summary>
        Private seqAtuField As Integer
        
        ''' <summary>
        ''' Starts False. It flips to True on deserialization only if a seqAtu element was present.
        ''' </summary>
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' dadosSessao is written first here (Order 0), unlike in
                ' cancelamentoFiscalizacaoED, where it comes second.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                ' Assigning Nothing raises the event too, and afterwards the descricao element is
                ' omitted on the next serialization.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMotCancFiscaliz() As Integer
            Get
                Return Me.nroIntMotCancFiscalizField
            End Get
            Set
                Me.nroIntMotCancFiscalizField = value
                ' As elsewhere, the event fires after storage and does not check whether the value
                ' changed.
                Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntMotCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntMotCancFiscalizFieldSpecified = value
                ' The Specified name is raised separately, so a listener that watches only
                ' nroIntMotCancFiscaliz misses flag changes.
                Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                ' seqAtu is the last element written for this class (Order 3).
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                ' Clearing this flag keeps the stored seqAtu number but stops it from being
                ' emitted.
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the four classes declares its own event, and handlers attached to one instance
        ''' hear only that instance's setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a shared handler can tell which object changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Partial Public Class controlePropriedades
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of six ordered elements (0 to 5) covering creation (Inc) and update (Atu) stamps.
        ''' The two Dates and two Longs have Specified flags, and the two Strings do not.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. Leaving this flag False keeps that default out
        ''' of the XML instead of sending it as a real timestamp.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain text with no format check in this class. Nothing omits the element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' The 64-bit updater number. Like codUsuarioCancelamento, it is sent only with its flag
        ''' set.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' XmlSerializer writes a Date as xs:dateTime, and the value's Kind shapes the
                ' text: Utc values end in Z, Local values carry an offset, and Unspecified values
                ' carry neither.
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Assigning the Date leaves ctrDthAtuSpecified untouched, so callers must set that
                ' flag themselves.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                ' ctrDthInc is written second (Order 1), right after ctrDthAtu, even though the
                ' names suggest creation comes first.
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                ' Set True by XmlSerializer only when a ctrDthInc element was read.
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                ' Assigning Nothing makes the next serialization omit ctrNroIpAtu.
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                ' Stored exactly as given.
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                ' The event fires after the Long is stored. The flag below is independent.
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                ' A False flag with a nonzero ctrUsuAtu still sends nothing for that element.
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                ' ctrUsuInc is the last element (Order 5), after both address strings.
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                ' The final flag. Four of the six elements depend on such flags, and the two
                ' Strings depend only on being non-Nothing.
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other classes; each argument object carries only the name, not
            ' the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Partial Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of 23 ordered elements (0 to 22). cep is held as an Integer, so leading zeros are
        ''' not kept: a code entered as 01310100 becomes 1310100 and is written that way.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codMunicipioSedeField As Integer
        
        Private codMunicipioSedeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32,768 to 32,767. An XML codRegional of 40000 cannot be read into it, and
        ''' deserialization throws.
        ''' </summary>
        Private codRegionalField As Short
        
        Private codRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Placed fifth (Order 4), between codRegional and dthValidadeCreden.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Defaults to Date.MinValue until assigned, which is why its flag matters before sending.
        ''' </summary>
        Private dthValidadeCredenField As Date
        
        Private dthValidadeCredenFieldSpecified As Boolean
        
        Private enderecoField As String
        
        ''' <summary>
        ''' A String, so any text is accepted here. The element is dropped when the value is
        ''' Nothing.
        ''' </summary>
        Private indResponsavelPresenteField As String
        
        ''' <summary>
        ''' An array with XmlElement and no XmlArray wrapper. Each item becomes its own repeated
        ''' listaPenalidadeED element directly inside the parent. With IsNullable True, an array of
        ''' three whose middle item is Nothing yields three elements, the second marked xsi:nil.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED
        
        ''' <summary>
        ''' Three profisVincDesvincED arrays are kept side by side. No code here keeps them disjoint
        ''' or consistent with one another.
        ''' </summary>
        Private listaProfisVincDesvincEDField() As profisVincDesvincED
        
        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED
        
        Private listaProfissionaisVinculadosField() As profisVincDesvincED
        
        ''' <summary>
        ''' The vehicle arrays mirror the professional ones: three separate veicVincDesvincED lists,
        ''' each serialized as repeated elements under its own name.
        ''' </summary>
        Private listaVeicVincDesvincEDField() As veicVincDesvincED
        
        Private listaVeiculosDesvinculadosField() As veicVincDesvincED
        
        Private listaVeiculosVinculadosField() As veicVincDesvincED
        
        Private nomeField As String
        
        Private nomeFantasiaField As String
        
        Private nomeMunicipioField As String
        
        Private nomeMunicipioSedeField As String
        
        Private nomeRegionalField As String
        
        ''' <summary>
        ''' Paired with a Specified flag like the other numeric identifiers. Integer overflow rules
        ''' are as for cep.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Long, so a phone number keeps only its digits: no leading zeros, spaces or
        ''' symbols.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                ' cep is written first (Order 0). Its flag must be True for it to appear.
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                ' codMunicipio and codMunicipioSede are independent Integers, each with its own
                ' flag and notification.
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                ' A Short setter. Callers passing a wider Integer rely on Option Strict Off
                ' allowing the narrowing conversion, which throws on overflow.
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidadeCreden() As Date
            Get
                Return Me.dthValidadeCredenField
            End Get
            Set
                Me.dthValidadeCredenField = value
                ' The value is stored as given, including its Kind, which later shapes the
                ' serialized text.
                Me.RaisePropertyChanged("dthValidadeCreden")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                ' endereco has no paired flag; Nothing means the element is absent.
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                ' Returns the stored array itself, not a copy. Changing an item through it alters
                ' this object without raising PropertyChanged.
                Return Me.listaPenalidadeEDField
            End Get
            Set
                ' Keeps the caller's array reference, so later changes the caller makes to that
                ' array show up here silently.
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaProfisVincDesvincED() As profisVincDesvincED()
            Get
                Return Me.listaProfisVincDesvincEDField
            End Get
            Set
                Me.listaProfisVincDesvincEDField = value
                ' Only whole-array replacement raises this event; element edits do not.
                Me.RaisePropertyChanged("listaProfisVincDesvincED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaProfissionaisDesvinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisDesvinculadosField
            End Get
            Set
                Me.listaProfissionaisDesvinculadosField = value
                ' Assigning Nothing removes every listaProfissionaisDesvinculados element from the
                ' output.
                Me.RaisePropertyChanged("listaProfissionaisDesvinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaProfissionaisVinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisVinculadosField
            End Get
            Set
                Me.listaProfissionaisVinculadosField = value
                ' Order 11 places this list after the unvinculated one when written.
                Me.RaisePropertyChanged("listaProfissionaisVinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                Me.listaVeicVincDesvincEDField = value
                ' Same reference semantics as the other arrays: the setter stores the array passed
                ' in.
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                ' Raised once per assignment, regardless of how many vehicles the array holds.
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property listaVeiculosVinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosVinculadosField
            End Get
            Set
                Me.listaVeiculosVinculadosField = value
                ' listaVeiculosVinculados is the last list element (Order 14), and nome follows
                ' it.
                Me.RaisePropertyChanged("listaVeiculosVinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                ' nome is independent of nomeFantasia below; nothing derives one from the other.
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                ' The municipality name Strings are not tied to the codMunicipio numbers by this
                ' class.
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeRegional() As String
            Get
                Return Me.nomeRegionalField
            End Get
            Set
                Me.nomeRegionalField = value
                ' nomeRegional travels with codRegional, but each must be set separately.
                Me.RaisePropertyChanged("nomeRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                ' Sent only when nroIntDadosCredenciadoSpecified is True, even if this is nonzero.
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                ' Stored separately from cancelamentoFiscalizacaoED.nroIntFiscalizacao, even
                ' though both use the same element name.
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
                ' telefone is the final element (Order 22).
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                ' Last flag of the class. Clearing it suppresses telefone without resetting the
                ' number.
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The one event for all 23 properties and their flags. Handlers tell them apart by
        ''' PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A property whose name is passed here is reported under exactly that string, with no
            ' validation against real members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
