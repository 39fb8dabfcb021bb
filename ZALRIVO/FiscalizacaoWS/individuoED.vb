' Holds one record for XML exchange with a web service: a session object, a name string and three
' numeric values. Each property setter stores its value and then raises PropertyChanged with that
' property's name. XmlSerializer writes the elements in the sequence set by each Order argument,
' from dadosSessao at 0 to k251SamdValid at 5. The Integer and Long members each pair with a
' Boolean Specified flag that decides whether the element is written and records whether it was
' read. The string and object members are left out only when they are Nothing.
Option Strict Off
Option Explicit On

Namespace FiscalizacaoWS
''' <summary>
''' The XmlType attribute binds this type to the service's XML namespace, so the class name and
''' namespace must match the service schema. DebuggerStepThrough makes the debugger step over these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
Public Class individuoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dadosSessaoField As sessionED
    
    Private k251CategAtualField As String
    
    Private k251CodIndivField As Integer
    
    ''' <summary>
    ''' The serializer writes k251CodIndiv only when this flag is True and sets it to True when the
    ''' element is read, so after reading, a stored 0 with the flag False means the element was
    ''' absent.
    ''' </summary>
    Private k251CodIndivFieldSpecified As Boolean
    
    Private k251NomeField As String
    
    Private k251RegistroField As Long
    
    Private k251RegistroFieldSpecified As Boolean
    
    Private k251SamdValidField As Integer
    
    Private k251SamdValidFieldSpecified As Boolean
    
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
            ' Assigning here leaves k251CodIndivSpecified unchanged: setting 42 while the flag
            ' stays False sends no k251CodIndiv element, so callers set both.
            Me.k251CodIndivField = value
            Me.RaisePropertyChanged("k251CodIndiv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with k251CodIndiv
    ''' only through the name-plus-Specified pattern, so renaming either side breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property k251CodIndivSpecified() As Boolean
        Get
            Return Me.k251CodIndivFieldSpecified
        End Get
        Set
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no subscribers RaiseEvent does nothing, so the setters work without handlers. The
        ' event fires after the field is stored and on every set, even when the value is
        ' unchanged.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
