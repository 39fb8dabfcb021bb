' Carries one individual's record as an XML element for XmlSerializer, with the session data
' nested as a sessionED under dadosSessao. Every property setter stores its backing field and then
' calls RaisePropertyChanged with the property's own name, so bound listeners see each assignment.
' XmlSerializer writes the six elements in their Order values, 0 to 5. Three value-type members
' are paired with XmlIgnore Specified flags that decide whether those elements are written at all.
Option Strict Off

Namespace CafProcessoAdministrativoWS
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.example/"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
 System.ComponentModel.DesignerCategoryAttribute("code")>
Partial Public Class individuoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Serialized as a child element shaped by sessionED, and left out of the XML while Nothing
    ''' because IsNullable is not set.
    ''' </summary>
    Private dadosSessaoField As sessionED
    Private k251CategAtualField As String
    Private k251CodIndivField As Integer
    ''' <summary>
    ''' Kept apart from k251CodIndivField: assigning k251CodIndiv does not change it, so a caller
    ''' must also set k251CodIndivSpecified to True or the element is omitted, even for a nonzero
    ''' value.
    ''' </summary>
    Private k251CodIndivFieldSpecified As Boolean
    Private k251NomeField As String
    Private k251RegistroField As Long
    Private k251RegistroFieldSpecified As Boolean
    Private k251SamdValidField As Integer
    Private k251SamdValidFieldSpecified As Boolean

    ''' <summary>
    ''' Once any member uses Order, XmlSerializer requires it on every serialized member of the
    ''' type, so a new element needs its own Order number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(value As sessionED)
            Me.dadosSessaoField = value
            ' Raised on every assignment, even when the new value equals the old one, because no
            ' comparison is made.
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
    Public Property k251CategAtual() As String
        Get
            Return Me.k251CategAtualField
        End Get
        Set(value As String)
            Me.k251CategAtualField = value
            Me.RaisePropertyChanged("k251CategAtual")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
    Public Property k251CodIndiv() As Integer
        Get
            Return Me.k251CodIndivField
        End Get
        Set(value As Integer)
            Me.k251CodIndivField = value
            Me.RaisePropertyChanged("k251CodIndiv")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; by XmlSerializer's naming convention it decides
    ''' whether k251CodIndiv is written, and it becomes True when that element is read. Example:
    ''' k251CodIndiv = 7 with the flag False produces no k251CodIndiv element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k251CodIndivSpecified() As Boolean
        Get
            Return Me.k251CodIndivFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k251CodIndivFieldSpecified = value
            Me.RaisePropertyChanged("k251CodIndivSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
    Public Property k251Nome() As String
        Get
            Return Me.k251NomeField
        End Get
        Set(value As String)
            Me.k251NomeField = value
            Me.RaisePropertyChanged("k251Nome")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
    Public Property k251Registro() As Long
        Get
            Return Me.k251RegistroField
        End Get
        Set(value As Long)
            Me.k251RegistroField = value
            Me.RaisePropertyChanged("k251Registro")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k251RegistroSpecified() As Boolean
        Get
            Return Me.k251RegistroFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k251RegistroFieldSpecified = value
            Me.RaisePropertyChanged("k251RegistroSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
    Public Property k251SamdValid() As Integer
        Get
            Return Me.k251SamdValidField
        End Get
        Set(value As Integer)
            Me.k251SamdValidField = value
            Me.RaisePropertyChanged("k251SamdValid")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k251SamdValidSpecified() As Boolean
        Get
            Return Me.k251SamdValidFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k251SamdValidFieldSpecified = value
            Me.RaisePropertyChanged("k251SamdValidSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Handlers run synchronously inside the setter, after the field has already changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work on objects nobody
    ''' observes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class
End Namespace
