' Defines three data classes, cancelamentoExpedienteED, motivoCancExpedienteED and midiaED, that
' System.Xml.Serialization.XmlSerializer turns into and out of XML, one child element per
' serialized property in a fixed order. Each property wraps a private backing field, and every
' assignment raises PropertyChanged through the class's own RaisePropertyChanged, so bound
' listeners see each write. Integer and Short properties each have a Boolean *Specified companion
' that the serializer checks to decide whether the element is written at all. String and
' object-typed properties have no such flag and are left out when Nothing.
' cancelamentoExpedienteED nests a motivoCancExpedienteED, and all three classes carry a sessionED
' under dadosSessao.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Places the type in the XML namespace given by XmlTypeAttribute, allows binary serialization
    ''' through SerializableAttribute, and makes the debugger step over its accessors. Each
    ''' value-typed number here is paired with a Specified flag, and the pair must be set together
    ''' for the number to reach the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/")>  _
    Public Class cancelamentoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A reference-typed field with no Specified flag: when it is Nothing the dadosSessao
        ''' element is omitted on write, and it stays Nothing after a read whose XML lacks that
        ''' element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private motivoCancelamentoExpedienteEDField As motivoCancExpedienteED
        
        Private nroIntCancExpedienteField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a newly built instance omits nroIntCancExpediente from the XML
        ''' even after a value is assigned. XmlSerializer sets the flag to True when the element is
        ''' present in the input.
        ''' </summary>
        Private nroIntCancExpedienteFieldSpecified As Boolean

        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntMotCancExpedienteField As Integer
        
        Private nroIntMotCancExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member carries an explicit Order, XmlSerializer requires one on every
        ''' serialized member of the class. Orders 0 to 5 therefore fix the element sequence, and a
        ''' new property needs its own number. Unqualified means the child elements are written
        ''' without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The setter has no equality check, so assigning the same value again still raises
                ' a notification.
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
        Public Property motivoCancelamentoExpedienteED() As motivoCancExpedienteED
            Get
                Return Me.motivoCancelamentoExpedienteEDField
            End Get
            Set
                ' Holds its own nroIntMotCancExpediente, which is separate from this class's
                ' nroIntMotCancExpediente field. Setting either one leaves the other unchanged.
                Me.motivoCancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoExpedienteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCancExpediente() As Integer
            Get
                Return Me.nroIntCancExpedienteField
            End Get
            Set
                ' Example: after nroIntCancExpediente = 42 with the flag still False, the output
                ' has no nroIntCancExpediente element. Setting nroIntCancExpedienteSpecified =
                ' True writes it as 42. With the flag True and no value assigned, the element is
                ' written as 0.
                Me.nroIntCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntCancExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnoreAttribute keeps the flag itself out of the XML. The serializer pairs it with
        ''' nroIntCancExpediente because its name is that member's name followed by Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntCancExpedienteFieldSpecified
            End Get
            Set
                ' Changes only the flag and leaves the stored number alone. Clearing it keeps the
                ' value in memory but stops it from being serialized.
                Me.nroIntCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                ' The change notification fires for the value only; listeners that care about
                ' whether the element is sent must also watch nroIntExpedienteSpecified.
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                ' This value is the last element in the sequence and is independent of the
                ' nroIntMotCancExpediente inside motivoCancelamentoExpedienteED. The two can
                ' disagree unless callers keep them in step.
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so
        ''' RaisePropertyChanged needs no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is a string literal in each setter and must match the property name
        ''' exactly for bindings to react. Renaming a property therefore means editing its literal
        ''' as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as cancelamentoExpedienteED with three elements in orders 0 to 2. Nested inside
    ''' cancelamentoExpedienteED, its element is named motivoCancelamentoExpedienteED after the
    ''' property that holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/")>  _
    Public Class motivoCancExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntMotCancExpedienteField As Integer
        
        ''' <summary>
        ''' Starts False, so nroIntMotCancExpediente is left out of the XML until a caller sets this
        ''' flag or the serializer reads the element.
        ''' </summary>
        Private nroIntMotCancExpedienteFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Notifies on every assignment, including Nothing, which later omits the
                ' dadosSessao element on serialization.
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
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                ' Assigning the number does not set nroIntMotCancExpedienteSpecified. Both must be
                ' written for the value to reach the XML.
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call, carrying the given name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries fourteen serialized elements in orders 0 to 13. Seven of them are value-typed
    ''' numbers, each with its own Specified flag, and the other seven are strings or objects that
    ''' are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/")>  _
    Public Class midiaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored separately from nroIntAvaliacao. Setting the object does not fill in the number,
        ''' and setting the number does not fill in the object.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        
        ''' <summary>
        ''' Serialized as plain element text, with XML special characters escaped by the serializer.
        ''' It is omitted when Nothing.
        ''' </summary>
        Private blobMidiaWField As String
        
        Private caminhoArquivoField As String
        
        ''' <summary>
        ''' A Short, so it holds values from -32768 to 32767, and the serializer reads and writes it
        ''' as xs:short.
        ''' </summary>
        Private codGddTipoMidiaField As Short
        
        Private codGddTipoMidiaFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        Private indRelatorioField As String
        
        Private nomeArquivoField As String
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntComplementacaoFiscField As Integer
        
        Private nroIntComplementacaoFiscFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMidiaField As Integer
        
        Private nroIntMidiaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Not derived from blobMidiaW or any other field. A caller must set the value and its
        ''' Specified flag explicitly.
        ''' </summary>
        Private tamanho_midiaField As Integer
        
        Private tamanho_midiaFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                Return Me.avaliacaoEDField
            End Get
            Set
                Me.avaliacaoEDField = value
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property blobMidiaW() As String
            Get
                Return Me.blobMidiaWField
            End Get
            Set
                Me.blobMidiaWField = value
                Me.RaisePropertyChanged("blobMidiaW")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property
        
        ''' <summary>
        ''' The only Short element. As with the Integer elements, it is written only while
        ''' codGddTipoMidiaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTipoMidia() As Short
            Get
                Return Me.codGddTipoMidiaField
            End Get
            Set
                Me.codGddTipoMidiaField = value
                Me.RaisePropertyChanged("codGddTipoMidia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoMidiaSpecified() As Boolean
            Get
                Return Me.codGddTipoMidiaFieldSpecified
            End Get
            Set
                Me.codGddTipoMidiaFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoMidiaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML when Nothing. It has no Specified flag, so it is written whenever
        ''' it holds an object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' A String, so an empty string is still written as an empty element, while Nothing omits
        ''' the element entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indRelatorio() As String
            Get
                Return Me.indRelatorioField
            End Get
            Set
                Me.indRelatorioField = value
                Me.RaisePropertyChanged("indRelatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroIntAvaliacao = 7 alone produces no element. Adding nroIntAvaliacaoSpecified
        ''' = True makes the serializer write nroIntAvaliacao with text 7 between indRelatorio and
        ''' nroIntComplementacaoFisc, following orders 8 to 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntComplementacaoFisc() As Integer
            Get
                Return Me.nroIntComplementacaoFiscField
            End Get
            Set
                Me.nroIntComplementacaoFiscField = value
                Me.RaisePropertyChanged("nroIntComplementacaoFisc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComplementacaoFiscSpecified() As Boolean
            Get
                Return Me.nroIntComplementacaoFiscFieldSpecified
            End Get
            Set
                Me.nroIntComplementacaoFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComplementacaoFiscSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Specified numbers here, this id is independent of the identically named
        ''' property on cancelamentoExpedienteED. The classes share element names but no state.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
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
        ''' Order 12 puts this element after nroIntFiscalizacao and before tamanho_midia. Changing
        ''' any Order value changes the wire sequence that readers of this XML expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntMidia() As Integer
            Get
                Return Me.nroIntMidiaField
            End Get
            Set
                Me.nroIntMidiaField = value
                Me.RaisePropertyChanged("nroIntMidia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMidiaSpecified() As Boolean
            Get
                Return Me.nroIntMidiaFieldSpecified
            End Get
            Set
                Me.nroIntMidiaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMidiaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the element sequence. A new serialized property placed after it needs Order 14
        ''' or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tamanho_midia() As Integer
            Get
                Return Me.tamanho_midiaField
            End Get
            Set
                Me.tamanho_midiaField = value
                Me.RaisePropertyChanged("tamanho_midia")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the final numeric element. Because XmlIgnoreAttribute is applied, it is never
        ''' written itself, only consulted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tamanho_midiaSpecified() As Boolean
            Get
                Return Me.tamanho_midiaFieldSpecified
            End Get
            Set
                Me.tamanho_midiaFieldSpecified = value
                Me.RaisePropertyChanged("tamanho_midiaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so a handler shared across several midiaED instances can
            ' tell which object changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
