' Defines four plain data classes that a web-service client sends and receives as XML.
' XmlSerializer reads and writes them element by element, using each member's Order value. Every
' setter stores its value and then raises PropertyChanged, so a bound view or other listener sees
' each assignment. Value-type members come in pairs: a value and a Boolean companion whose name
' ends in Specified. The serializer reads the companion to decide whether that element exists, so
' callers must set both members of a pair together. The classes link to each other only through
' typed properties; destinoED and midiaED each hold an avaliacaoED, and destinoED also holds a
' midiaED.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' Every public property is part of the XML contract for this type, under the namespace given
    ''' in XmlType. The class has no constructor and no validation, so every field starts at its
    ''' type default: 0, Nothing or False. DebuggerStepThrough makes the debugger step over these
    ''' accessors. To break inside one, the attribute has to be removed first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.teltalix.com/")>  _
    Public Class itemCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the raw Short value. Its XML element is written only when the matching Specified
        ''' field is True, so a stored 0 is not sent unless that flag is also set.
        ''' </summary>
        Private codGddGrupoGenericoField As Short
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codGddGrupoGenerico because the name is the property
        ''' name plus Specified. When serializing, False leaves the element out. When deserializing,
        ''' the flag becomes True only if the element was present.
        ''' </summary>
        Private codGddGrupoGenericoFieldSpecified As Boolean
        
        Private codTipoCredenciadoField As Short
        
        Private codTipoCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This reference-type member has no Specified companion. A Nothing value is simply left
        ''' out of the XML, and a missing element leaves it Nothing after reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoTipoCredenciadoField As String
        
        Private grupoField As String
        
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' Holds an Integer covering the full Int32 range. Like the Short fields, it depends on
        ''' nroIntItemCredenFieldSpecified to say whether a 0 here is a real value or just never
        ''' set.
        ''' </summary>
        Private nroIntItemCredenField As Integer
        
        Private nroIntItemCredenFieldSpecified As Boolean
        
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte restricts this value to the range -128 to 127. XmlSerializer maps it to xs:byte,
        ''' so a larger value arriving in XML fails to parse when the document is read.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes this child element without a namespace, even though the type
        ''' itself has one. Order 0 puts it first among the class's elements. XmlSerializer requires
        ''' that either all serialized members of a class carry an Order or none do, so any new
        ''' element needs a number as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddGrupoGenerico() As Short
            Get
                Return Me.codGddGrupoGenericoField
            End Get
            Set
                ' Storing the value does not set codGddGrupoGenericoSpecified. Example: after
                ' setting this to 5 with the flag still False, the serialized object contains no
                ' codGddGrupoGenerico element at all.
                Me.codGddGrupoGenericoField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. Listeners may therefore see repeated notifications for the same value.
                Me.RaisePropertyChanged("codGddGrupoGenerico")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by name
        ''' convention and uses it as the presence switch for codGddGrupoGenerico.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddGrupoGenericoSpecified() As Boolean
            Get
                Return Me.codGddGrupoGenericoFieldSpecified
            End Get
            Set
                Me.codGddGrupoGenericoFieldSpecified = value
                ' Changing only the flag raises its own notification, not codGddGrupoGenerico's. A
                ' listener that needs to know whether the element will be written must watch both
                ' names.
                Me.RaisePropertyChanged("codGddGrupoGenericoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoCredenciado() As Short
            Get
                Return Me.codTipoCredenciadoField
            End Get
            Set
                Me.codTipoCredenciadoField = value
                Me.RaisePropertyChanged("codTipoCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoCredenciadoSpecified() As Boolean
            Get
                Return Me.codTipoCredenciadoFieldSpecified
            End Get
            Set
                Me.codTipoCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoCredenciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places the nested session element between codTipoCredenciado and descricao. Its
        ''' contents are serialized using the member layout of sessionED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Strings have no Specified pair. Nothing omits the element, while an empty string is
        ''' written as an empty element, so the two are distinct on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoTipoCredenciado() As String
            Get
                Return Me.descricaoTipoCredenciadoField
            End Get
            Set
                Me.descricaoTipoCredenciadoField = value
                Me.RaisePropertyChanged("descricaoTipoCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property grupo() As String
            Get
                Return Me.grupoField
            End Get
            Set
                Me.grupoField = value
                Me.RaisePropertyChanged("grupo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 follows the three string elements. Example: reading a document that holds
        ''' nroIntItemCreden with the text 12 leaves this property at 12 and
        ''' nroIntItemCredenSpecified at True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntItemCreden() As Integer
            Get
                Return Me.nroIntItemCredenField
            End Get
            Set
                Me.nroIntItemCredenField = value
                Me.RaisePropertyChanged("nroIntItemCreden")
            End Set
        End Property
        
        ''' <summary>
        ''' Before trusting nroIntItemCreden after reading, check this flag. When the element was
        ''' absent, the value is the default 0 and this flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemCredenSpecified() As Boolean
            Get
                Return Me.nroIntItemCredenFieldSpecified
            End Get
            Set
                Me.nroIntItemCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is a Short with a range of -32768 to 32767. Its Specified pair, further down,
        ''' follows the same rules as the other numeric members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 makes this the last element written for the class. Elements are emitted in
        ''' ascending Order, from codGddGrupoGenerico at 0 to this one.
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
        ''' This event implements INotifyPropertyChanged, and RaisePropertyChanged is the only code
        ''' in the class that fires it. Handlers run on whichever thread performs the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this method with its own property name as a literal string. Renaming
        ''' a property therefore means updating that literal too, or listeners will receive the old
        ''' name. The method is Protected, so a derived class can raise the event as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the objects work without any
            ' subscriber. The sender is always Me, and the name is passed through unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same structure and attributes as itemCredenciadoED, but only four elements, numbered
    ''' 0 to 3. Three of them are numeric members with Specified pairs, and one is the session
    ''' reference.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tipoDestinoCriterioCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The element is emitted only when codGddTipoDestinoFieldSpecified is True, using the same
        ''' pairing rules as the other classes.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This Integer and the next one each carry their own Specified flag. Either can be sent on
        ''' its own, for example nroIntCritFiscCreden alone with nroIntTpDesCritCred left out.
        ''' </summary>
        Private nroIntCritFiscCredenField As Integer
        
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntTpDesCritCredField As Integer
        
        Private nroIntTpDesCritCredFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 in each class, because it is scoped to the declaring type.
        ''' The 0 here does not conflict with the same number in itemCredenciadoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the session element second here. In itemCredenciadoED it comes third, so
        ''' the element sequence differs from type to type.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                ' Only the value is stored here, and nroIntCritFiscCredenSpecified keeps its
                ' previous state. A caller that loads values from one object into another has to
                ' copy both members.
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 3 makes this the final element of tipoDestinoCriterioCredenciadoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpDesCritCred() As Integer
            Get
                Return Me.nroIntTpDesCritCredField
            End Get
            Set
                Me.nroIntTpDesCritCredField = value
                Me.RaisePropertyChanged("nroIntTpDesCritCred")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDesCritCredSpecified() As Boolean
            Get
                Return Me.nroIntTpDesCritCredFieldSpecified
            End Get
            Set
                Me.nroIntTpDesCritCredFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDesCritCredSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event and helper. No notification logic is
        ''' shared through a base class, since all four inherit directly from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same structure and attributes as the other classes, with thirteen serialized
    ''' elements numbered 0 to 12. It holds an avaliacaoED and a midiaED directly, so serializing a
    ''' destinoED also writes both nested objects when they are set.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class destinoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to a nested object. Nothing omits the element, and any other value is
        ''' serialized in full as a child element.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Points to a controlePropriedades object that is serialized in Order 2. This class never
        ''' reads it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoCriterioField As String
        
        Private descricaoGrupoFiscalizadoField As String
        
        Private descricaoItemFiscalizadoField As String
        
        Private descricaoProcessoField As String
        
        ''' <summary>
        ''' Date is a value type, so it needs the Specified flag declared below. XmlSerializer
        ''' writes it in xs:dateTime form when that flag is True.
        ''' </summary>
        Private dthLimitePendenciaField As Date
        
        ''' <summary>
        ''' While this is False, dthLimitePendencia is left out of the XML, whatever date the field
        ''' holds. After reading a document without the element, the date keeps the Date default.
        ''' </summary>
        Private dthLimitePendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested midiaED, written at Order 10. That object can itself contain an
        ''' avaliacaoED, so the XML can nest to two levels below this object.
        ''' </summary>
        Private midiaEDField As midiaED
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntDestinoField As Integer
        
        Private nroIntDestinoFieldSpecified As Boolean
        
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
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoGrupoFiscalizado() As String
            Get
                Return Me.descricaoGrupoFiscalizadoField
            End Get
            Set
                Me.descricaoGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("descricaoGrupoFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricaoItemFiscalizado() As String
            Get
                Return Me.descricaoItemFiscalizadoField
            End Get
            Set
                Me.descricaoItemFiscalizadoField = value
                Me.RaisePropertyChanged("descricaoItemFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricaoProcesso() As String
            Get
                Return Me.descricaoProcessoField
            End Get
            Set
                Me.descricaoProcessoField = value
                Me.RaisePropertyChanged("descricaoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 places the date between descricaoProcesso and midiaED. Assigning a date here
        ''' still requires setting dthLimitePendenciaSpecified to True for it to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthLimitePendencia() As Date
            Get
                Return Me.dthLimitePendenciaField
            End Get
            Set
                Me.dthLimitePendenciaField = value
                Me.RaisePropertyChanged("dthLimitePendencia")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored flag as is. Nothing in the class sets it automatically
        ''' from the date's value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimitePendenciaSpecified() As Boolean
            Get
                Return Me.dthLimitePendenciaFieldSpecified
            End Get
            Set
                Me.dthLimitePendenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthLimitePendenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the reference raises one notification for midiaED. Changes made later inside
        ''' the nested midiaED raise events only on that object, never on this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property midiaED() As midiaED
            Get
                Return Me.midiaEDField
            End Get
            Set
                Me.midiaEDField = value
                Me.RaisePropertyChanged("midiaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        
        ''' <summary>
        ''' Order 12 makes this the last element of destinoED, after the nroIntAvaliacao pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntDestino() As Integer
            Get
                Return Me.nroIntDestinoField
            End Get
            Set
                Me.nroIntDestinoField = value
                Me.RaisePropertyChanged("nroIntDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDestinoSpecified() As Boolean
            Get
                Return Me.nroIntDestinoFieldSpecified
            End Get
            Set
                Me.nroIntDestinoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in midiaED. A listener on a destinoED is not told
        ''' about property changes inside its nested midiaED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same structure and attributes as the other classes, with fourteen serialized
    ''' elements numbered 0 to 13. Six of them are numeric members with Specified pairs, and one of
    ''' those, nroIntAvaliacao, also appears in destinoED.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class midiaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private avaliacaoEDField As avaliacaoED
        
        ''' <summary>
        ''' Media content is carried as a String element rather than a byte array. The class does no
        ''' encoding or decoding, so whatever text is assigned is serialized as it is.
        ''' </summary>
        Private blobMidiaWField As String
        
        ''' <summary>
        ''' This and nomeArquivo are plain strings that the class stores and sends. It never checks
        ''' them against the file system.
        ''' </summary>
        Private caminhoArquivoField As String
        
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
        ''' Holds an Integer, so values above 2147483647 cannot be represented. The underscore in
        ''' the property name is kept in the XML element name.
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
        
        ''' <summary>
        ''' Order 1 places the content element right after avaliacaoED. A large string here makes
        ''' the whole serialized midiaED, and any destinoED that contains it, just as large.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 2 comes before codGddTipoMidia. The file name follows later, at Order 7.
        ''' </summary>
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
        ''' Serialized at Order 6 as a string, so any text, including an empty string, is passed
        ''' through without checking.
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
        ''' Order 10. Like the other identifier pairs, this value is sent only when
        ''' nroIntExpedienteSpecified is True.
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
        ''' Order 13 makes this the last element of midiaED. Example: setting this to 2048 and
        ''' tamanho_midiaSpecified to True emits a tamanho_midia element containing 2048.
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
        ''' When this flag is False, the size element is omitted even if the size field holds a
        ''' nonzero value.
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
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged for midiaED alone. Its setters are the only places
        ''' that raise this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in midiaED calls this method with its own property name, including the
        ''' names of the Specified flags.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a fresh PropertyChangedEventArgs on each call. When several handlers are
            ' attached, they all receive the same sender and name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
