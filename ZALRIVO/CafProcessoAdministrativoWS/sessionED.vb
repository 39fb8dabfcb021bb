' Describes the session block that other messages embed, such as individuoED.dadosSessao, as an
' XML type for XmlSerializer. Each public property writes its private field and then raises
' PropertyChanged with a hard-coded name string. Elements are emitted in Order 0 through 20. The
' two Object arrays become repeated flat elements, and four value-type members carry XmlIgnore
' Specified companions that gate whether they appear. Value-type members without a companion are
' always serialized, using their defaults when never assigned.
Imports System.DateTime

Namespace CafProcessoAdministrativoWS
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.example/"),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Diagnostics.DebuggerStepThroughAttribute()>
Partial Public Class sessionED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private sES_MensagemField As String
    Private sES_Nro_IPField As String
    ''' <summary>
    ''' Untyped array: each item is written with an xsi:type naming its runtime type, so items must
    ''' be of types XmlSerializer knows for this class, or serialization throws.
    ''' </summary>
    Private sOE_AcoesField() As Object
    Private sOE_CodOrganizacaoField As Integer
    Private sOE_CodRetornoField As Integer
    ''' <summary>
    ''' Companion flag for sOE_CodRetornoField; assigning SOE_CodRetorno leaves it untouched, so
    ''' both must be set for a return code to reach the XML.
    ''' </summary>
    Private sOE_CodRetornoFieldSpecified As Boolean
    Private sOE_EmailLogonField As String
    Private sOE_IdeDocLogonField As String
    Private sOE_ListaField() As Object
    Private sOE_MatriculaField As Long
    Private sOE_MsgPrazoOpeField As String
    Private sOE_Nome_UsuarioField As String
    Private sOE_NrDiasPrazoOpeField As Integer
    Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
    ''' <summary>
    ''' Starts at Date.MinValue and is serialized only while sOE_PrazoSisFieldSpecified is True, so
    ''' an unassigned deadline is not sent as that minimum value.
    ''' </summary>
    Private sOE_PrazoSisField As Date
    Private sOE_PrazoSisFieldSpecified As Boolean
    Private sOE_SetorField As String
    Private sOE_SiglaOrganizacaoField As String
    Private sOE_SistemaField As String
    Private sOE_TicketField As String
    Private sOE_TipoAutenticacaoField As Integer
    Private sOE_TipoDocLogonField As String
    Private sOE_UsuarioField As Integer
    Private sOE_UsuarioFieldSpecified As Boolean
    ''' <summary>
    ''' Boolean with no Specified companion: always serialized, as false when never set.
    ''' </summary>
    Private sOE_VerificaAutorizacaoField As Boolean

    ''' <summary>
    ''' A Nothing string is omitted from the XML because IsNullable is not set, while an empty
    ''' string still writes an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
    Public Property SES_Mensagem() As String
        Get
            Return Me.sES_MensagemField
        End Get
        Set(value As String)
            Me.sES_MensagemField = value
            Me.RaisePropertyChanged("SES_Mensagem")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
    Public Property SES_Nro_IP() As String
        Get
            Return Me.sES_Nro_IPField
        End Get
        Set(value As String)
            Me.sES_Nro_IPField = value
            Me.RaisePropertyChanged("SES_Nro_IP")
        End Set
    End Property

    ''' <summary>
    ''' With no XmlArray attribute, the array is written as one SOE_Acoes element per item and no
    ''' wrapper, so three items give three sibling SOE_Acoes elements. IsNullable lets a Nothing
    ''' item appear as an element marked xsi:nil instead of being dropped. A Nothing array writes no
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>
    Public Property SOE_Acoes() As Object()
        Get
            Return Me.sOE_AcoesField
        End Get
        Set(value As Object())
            ' Stores the caller's array reference, so later changes to its items raise no event.
            Me.sOE_AcoesField = value
            Me.RaisePropertyChanged("SOE_Acoes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
    Public Property SOE_CodOrganizacao() As Integer
        Get
            Return Me.sOE_CodOrganizacaoField
        End Get
        Set(value As Integer)
            Me.sOE_CodOrganizacaoField = value
            Me.RaisePropertyChanged("SOE_CodOrganizacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
    Public Property SOE_CodRetorno() As Integer
        Get
            Return Me.sOE_CodRetornoField
        End Get
        Set(value As Integer)
            Me.sOE_CodRetornoField = value
            Me.RaisePropertyChanged("SOE_CodRetorno")
        End Set
    End Property

    ''' <summary>
    ''' By XmlSerializer's naming convention this flag decides whether SOE_CodRetorno is written and
    ''' becomes True when the element is read; XmlIgnore keeps the flag itself out of the XML.
    ''' Example: SOE_CodRetorno = 5 with the flag False sends nothing for it, while with the flag
    ''' True it sends 5.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SOE_CodRetornoSpecified() As Boolean
        Get
            Return Me.sOE_CodRetornoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sOE_CodRetornoFieldSpecified = value
            Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
    Public Property SOE_EmailLogon() As String
        Get
            Return Me.sOE_EmailLogonField
        End Get
        Set(value As String)
            Me.sOE_EmailLogonField = value
            Me.RaisePropertyChanged("SOE_EmailLogon")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
    Public Property SOE_IdeDocLogon() As String
        Get
            Return Me.sOE_IdeDocLogonField
        End Get
        Set(value As String)
            Me.sOE_IdeDocLogonField = value
            Me.RaisePropertyChanged("SOE_IdeDocLogon")
        End Set
    End Property

    ''' <summary>
    ''' Same flat layout as SOE_Acoes: each item becomes its own SOE_Lista element at Order 7, after
    ''' SOE_IdeDocLogon, and Nothing items are written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=7)>
    Public Property SOE_Lista() As Object()
        Get
            Return Me.sOE_ListaField
        End Get
        Set(value As Object())
            Me.sOE_ListaField = value
            Me.RaisePropertyChanged("SOE_Lista")
        End Set
    End Property

    ''' <summary>
    ''' No Specified companion, so this Long is always written, as 0 if never assigned; the same
    ''' holds for SOE_CodOrganizacao and SOE_TipoAutenticacao.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
    Public Property SOE_Matricula() As Long
        Get
            Return Me.sOE_MatriculaField
        End Get
        Set(value As Long)
            Me.sOE_MatriculaField = value
            Me.RaisePropertyChanged("SOE_Matricula")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
    Public Property SOE_MsgPrazoOpe() As String
        Get
            Return Me.sOE_MsgPrazoOpeField
        End Get
        Set(value As String)
            Me.sOE_MsgPrazoOpeField = value
            Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
    Public Property SOE_Nome_Usuario() As String
        Get
            Return Me.sOE_Nome_UsuarioField
        End Get
        Set(value As String)
            Me.sOE_Nome_UsuarioField = value
            Me.RaisePropertyChanged("SOE_Nome_Usuario")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
    Public Property SOE_NrDiasPrazoOpe() As Integer
        Get
            Return Me.sOE_NrDiasPrazoOpeField
        End Get
        Set(value As Integer)
            Me.sOE_NrDiasPrazoOpeField = value
            Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
        Get
            Return Me.sOE_NrDiasPrazoOpeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sOE_NrDiasPrazoOpeFieldSpecified = value
            Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
    Public Property SOE_PrazoSis() As Date
        Get
            Return Me.sOE_PrazoSisField
        End Get
        Set(value As Date)
            Me.sOE_PrazoSisField = value
            Me.RaisePropertyChanged("SOE_PrazoSis")
        End Set
    End Property

    ''' <summary>
    ''' Must be set True alongside SOE_PrazoSis; setting the date alone leaves the element out. The
    ''' two setters raise separate events, so a listener sees the date change and the flag change as
    ''' two notifications, in the order the caller assigns them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SOE_PrazoSisSpecified() As Boolean
        Get
            Return Me.sOE_PrazoSisFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sOE_PrazoSisFieldSpecified = value
            Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
    Public Property SOE_Setor() As String
        Get
            Return Me.sOE_SetorField
        End Get
        Set(value As String)
            Me.sOE_SetorField = value
            Me.RaisePropertyChanged("SOE_Setor")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
    Public Property SOE_SiglaOrganizacao() As String
        Get
            Return Me.sOE_SiglaOrganizacaoField
        End Get
        Set(value As String)
            Me.sOE_SiglaOrganizacaoField = value
            Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
    Public Property SOE_Sistema() As String
        Get
            Return Me.sOE_SistemaField
        End Get
        Set(value As String)
            Me.sOE_SistemaField = value
            Me.RaisePropertyChanged("SOE_Sistema")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
    Public Property SOE_Ticket() As String
        Get
            Return Me.sOE_TicketField
        End Get
        Set(value As String)
            Me.sOE_TicketField = value
            Me.RaisePropertyChanged("SOE_Ticket")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
    Public Property SOE_TipoAutenticacao() As Integer
        Get
            Return Me.sOE_TipoAutenticacaoField
        End Get
        Set(value As Integer)
            Me.sOE_TipoAutenticacaoField = value
            Me.RaisePropertyChanged("SOE_TipoAutenticacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>
    Public Property SOE_TipoDocLogon() As String
        Get
            Return Me.sOE_TipoDocLogonField
        End Get
        Set(value As String)
            Me.sOE_TipoDocLogonField = value
            Me.RaisePropertyChanged("SOE_TipoDocLogon")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>
    Public Property SOE_Usuario() As Integer
        Get
            Return Me.sOE_UsuarioField
        End Get
        Set(value As Integer)
            Me.sOE_UsuarioField = value
            Me.RaisePropertyChanged("SOE_Usuario")
        End Set
    End Property

    ''' <summary>
    ''' Unlike SOE_Matricula, SOE_Usuario has this flag, so an absent user element can be told apart
    ''' from a value of 0: after reading, the flag is False when the element was missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SOE_UsuarioSpecified() As Boolean
        Get
            Return Me.sOE_UsuarioFieldSpecified
        End Get
        Set(value As Boolean)
            Me.sOE_UsuarioFieldSpecified = value
            Me.RaisePropertyChanged("SOE_UsuarioSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>
    Public Property SOE_VerificaAutorizacao() As Boolean
        Get
            Return Me.sOE_VerificaAutorizacaoField
        End Get
        Set(value As Boolean)
            Me.sOE_VerificaAutorizacaoField = value
            Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
        End Set
    End Property

    ''' <summary>
    ''' Handlers receive Me as sender and the property's name string; they run synchronously after
    ''' the backing field has already been updated.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so subclasses can report changes too; the name passed must match the property
    ''' exactly, since listeners compare by name and nothing here checks it, and RaiseEvent does
    ''' nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class
End Namespace
