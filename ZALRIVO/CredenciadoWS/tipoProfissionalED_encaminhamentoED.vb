' Defines data objects that the XmlSerializer maps to and from XML elements for a SOAP web
' service: a professional activity, a professional type that embeds an activity, a closed
' inspection with a list of referrals, a referral that embeds an observation, and the observation
' itself. Each class keeps one private backing field per property, and each setter stores the
' value and then raises PropertyChanged through the class's own RaisePropertyChanged. Value-type
' members are paired with a Boolean XxxSpecified property, and the serializer reads that property
' to decide whether the element is written at all. A caller must therefore set both the value and
' its Specified flag before sending an object. Received objects come back with the flag set for
' each element that was present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Partial Public Class atividadeProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session data object of type sessionED, a class defined elsewhere; it is a reference
        ''' type, so it has no Specified flag, and while it is Nothing the serializer omits the
        ''' dadosSessao element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Null strings are omitted from the output instead of being written as empty elements, so
        ''' Nothing and an empty string reach the service differently.
        ''' </summary>
        Private k208NomeField As String
        
        ''' <summary>
        ''' A Short that starts at 0; because 0 cannot be told apart from "never assigned", the flag
        ''' in the next field decides whether it is sent.
        ''' </summary>
        Private k208TpProfisField As Short
        
        ''' <summary>
        ''' Backing store for k208TpProfisSpecified; False by default, so a new object sends no
        ''' k208TpProfis element until this becomes True.
        ''' </summary>
        Private k208TpProfisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element sequence in the XML: dadosSessao, then k208Nome, then
        ''' k208TpProfis. Once one element carries an Order, every serialized member must carry one,
        ''' so any new property here needs the next free Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised after the field is stored, so handlers read the new value; it fires on
                ' every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this property does not touch k208TpProfisSpecified: with k208TpProfis = 5 and
        ''' the flag still False, the serializer skips the element and the service never sees the 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer reads it to decide
        ''' whether k208TpProfis is written, and sets it to True on deserialization when the element
        ''' is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so data-binding code can subscribe through the
        ''' INotifyPropertyChanged interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class; Protected so that a derived class can raise the
        ''' same notification for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters
            ' need no null check on the event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Partial Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested activity object, written as a child element that holds its own dadosSessao,
        ''' k208Nome and k208TpProfis. It is a reference held as given, so changes made through it
        ''' do not raise this object's PropertyChanged.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        ''' <summary>
        ''' Session data at this level is independent of the session inside atividadeProfissionalED;
        ''' nothing here keeps the two the same.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' k206CodCliente, k206DocIdent, k206Nome and k206UfDocIdent are strings with no Specified
        ''' flag, so Nothing alone decides whether each element is omitted.
        ''' </summary>
        Private k206CodClienteField As String
        
        Private k206DocIdentField As String
        
        Private k206NomeField As String
        
        ''' <summary>
        ''' Each of the three Integer k206Samd fields has its own Specified flag, so any subset of
        ''' them can be sent while the rest stay out of the XML.
        ''' </summary>
        Private k206SamdHomolField As Integer
        
        Private k206SamdHomolFieldSpecified As Boolean
        
        Private k206SamdVenField As Integer
        
        Private k206SamdVenFieldSpecified As Boolean
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127 and maps to the schema byte type, so a code outside that range
        ''' cannot be stored here.
        ''' </summary>
        Private k206SituacaoField As SByte
        
        Private k206SituacaoFieldSpecified As Boolean
        
        Private k206StatusField As SByte
        
        Private k206StatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing rule as k208TpProfis in the activity class: the value counts only while
        ''' k206TpProfisSpecified is True.
        ''' </summary>
        Private k206TpProfisField As Short
        
        Private k206TpProfisFieldSpecified As Boolean
        
        Private k206UfDocIdentField As String
        
        ''' <summary>
        ''' Order 0 through 11 puts the nested activity first and k206UfDocIdent last; the Specified
        ''' properties carry no Order because XmlIgnore removes them from the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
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
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                Return Me.k206DocIdentField
            End Get
            Set
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k206Nome() As String
            Get
                Return Me.k206NomeField
            End Get
            Set
                Me.k206NomeField = value
                Me.RaisePropertyChanged("k206Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of 0 is sent as an element containing 0 only when k206SamdHomolSpecified is
        ''' True; with the flag False, the same 0 is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, a False here means the element was absent from the response and
        ''' k206SamdHomol still holds its default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdHomolSpecified() As Boolean
            Get
                Return Me.k206SamdHomolFieldSpecified
            End Get
            Set
                Me.k206SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdHomolSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of k206SamdHomol: setting both values but only the k206SamdVen flag sends
        ''' only k206SamdVen.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialization does not reset this flag, so an object reused for a second request still
        ''' sends k206SamdVen unless the flag is set back to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenSpecified() As Boolean
            Get
                Return Me.k206SamdVenFieldSpecified
            End Get
            Set
                Me.k206SamdVenFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last of the three Integer fields, written at position 7, just before the two SByte
        ''' codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag raises its own PropertyChanged notification, separate from the one
        ''' raised when k206SamdVenGad changes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a larger Integer here converts it to SByte, and a value such as 200 fails that
        ''' conversion with an overflow instead of wrapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                Return Me.k206SituacaoField
            End Get
            Set
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether k206Situacao is written, following the same rule as the other Specified
        ''' flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate SByte code from k206Situacao, written right after it at position 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                Return Me.k206StatusField
            End Get
            Set
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, k206Status is left out of the XML even when k206Status has been given a
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206StatusSpecified() As Boolean
            Get
                Return Me.k206StatusFieldSpecified
            End Get
            Set
                Me.k206StatusFieldSpecified = value
                Me.RaisePropertyChanged("k206StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The professional-type code at this level is separate from k208TpProfis in the nested
        ''' activity; nothing keeps the two equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                Return Me.k206TpProfisField
            End Get
            Set
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with k206TpProfis whenever the type code must reach the
        ''' service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206TpProfisSpecified() As Boolean
            Get
                Return Me.k206TpProfisFieldSpecified
            End Get
            Set
                Me.k206TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k206TpProfisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The final element in the sequence; as a string it is omitted only when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                Return Me.k206UfDocIdentField
            End Get
            Set
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a handler attached to a tipoProfissionalED does
        ''' not see changes made inside its nested atividadeProfissionalED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the property name exactly as declared, which is what binding code compares
        ''' against the bound member name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Partial Public Class fiscEncerradaEncam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array of referrals; it is Nothing until assigned and has no Specified flag.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
        
        Private fiscalizacaoEDField As fiscalizacaoED
        
        ''' <summary>
        ''' With XmlElement on an array, no wrapper element is written: each item becomes a sibling
        ''' element named encaminhamentos. IsNullable lets a Nothing item be written as an element
        ''' marked xsi:nil, so a three-item array whose middle item is Nothing still yields three
        ''' elements. When the array itself is Nothing, no element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                Return Me.encaminhamentosField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; writing into an element
                ' of the existing array raises nothing.
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        ''' <summary>
        ''' fiscalizacaoED is a class defined elsewhere; it is written after all the encaminhamentos
        ''' elements because of Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fiscalizacaoED() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoEDField
            End Get
            Set
                Me.fiscalizacaoEDField = value
                Me.RaisePropertyChanged("fiscalizacaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Partial Public Class encaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short code for the referral type, sent only while codGddTipoEncaminhamentoSpecified is
        ''' True.
        ''' </summary>
        Private codGddTipoEncaminhamentoField As Short
        
        Private codGddTipoEncaminhamentoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The referral, inspection and observation numbers are Integers, and each has its own
        ''' flag, so a request can carry any subset of these identifiers.
        ''' </summary>
        Private nroIntEncaminhamentoField As Integer
        
        Private nroIntEncaminhamentoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This number and the nested obsEncaminhamentoED both carry an observation number; setting
        ''' one does not update the other.
        ''' </summary>
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested observation object, written as a child element at position 5 with its own session
        ''' data and fields.
        ''' </summary>
        Private obsEncaminhamentoEDField As obsEncaminhamentoED
        
        ''' <summary>
        ''' The referral's own SByte situation code, held apart from the tpSituacao inside the
        ''' nested observation.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoEncaminhamento() As Short
            Get
                Return Me.codGddTipoEncaminhamentoField
            End Get
            Set
                ' Every setter follows this pattern: store first, then notify, so a handler never
                ' reads the old value.
                Me.codGddTipoEncaminhamentoField = value
                Me.RaisePropertyChanged("codGddTipoEncaminhamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; the serializer uses it only to decide whether
        ''' codGddTipoEncaminhamento is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoEncaminhamentoSpecified() As Boolean
            Get
                Return Me.codGddTipoEncaminhamentoFieldSpecified
            End Get
            Set
                Me.codGddTipoEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoEncaminhamentoSpecified")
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
        Public Property nroIntEncaminhamento() As Integer
            Get
                Return Me.nroIntEncaminhamentoField
            End Get
            Set
                ' A value of 0 here is sent only when nroIntEncaminhamentoSpecified is True;
                ' otherwise the element is absent.
                Me.nroIntEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntEncaminhamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncaminhamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' The inspection number in each referral is separate from the fiscalizacaoED held
                ' by fiscEncerradaEncam; nothing checks that the two match.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                ' Controls only the Integer nroIntObsEncaminhamento, not the nested
                ' obsEncaminhamentoED, which is omitted only while it is Nothing.
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obsEncaminhamentoED() As obsEncaminhamentoED
            Get
                Return Me.obsEncaminhamentoEDField
            End Get
            Set
                Me.obsEncaminhamentoEDField = value
                Me.RaisePropertyChanged("obsEncaminhamentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 6, the last element of a referral; as an SByte it holds -128 to 127.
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
        
        ''' <summary>
        ''' After a response is read, True here means the service sent a tpSituacao element, even if
        ''' its value was 0.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in the other classes; each class has its own copy and its
        ''' own subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Partial Public Class obsEncaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Observation-level session data, separate from the session held by the referral that
        ''' contains this observation.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Free-text description; it is written at position 1 and left out only when Nothing.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' The observation's own number, paired with the flag below; it is separate from the
        ''' Integer copy kept on encaminhamentoED.
        ''' </summary>
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer sequence value with its own flag; 0 cannot be told apart from "not set"
        ''' without seqAtuSpecified.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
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
        ''' Written at position 2, right after descricao, and only while
        ''' nroIntObsEncaminhamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting seqAtu leaves seqAtuSpecified unchanged; with seqAtu = 3 and the flag False, no
        ''' seqAtu element is produced.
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
        ''' The serializer sets this to True when reading a response that contains seqAtu, and
        ''' leaves it False otherwise.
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
        
        ''' <summary>
        ''' The observation's SByte situation code, written last at position 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for tpSituacao to reach the service, including when the intended code is 0.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in this class, including the Specified flags, so a handler gets
        ''' one notification per assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name; handlers read the new value back
            ' through the property itself.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
