' Carries one fiscalizacaoExpedienteED XML element between XmlSerializer and the rest of the
' program, and reports every change through INotifyPropertyChanged. Each public property wraps one
' private field: the getter returns it, and the setter stores the new value and then calls
' RaisePropertyChanged with the property's own name. Each of the three Integer values is paired
' with a Boolean ...Specified flag that XmlSerializer checks before writing that element. Setting
' a number leaves its flag untouched, so a caller must set both for the value to appear in the
' XML.
Imports System.ComponentModel

Namespace CredenciadoProfissionalWS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
Public Class fiscalizacaoExpedienteED
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order values 0 to 4 on the properties fix the element sequence as dadosSessao, expedienteED,
    ''' nroIntExpediente, nroIntFiscalizExpediente, nroIntFiscalizacao. Once any member uses Order,
    ''' XmlSerializer requires every serialized member to carry one, so a new property needs its own
    ''' Order value. The two reference members have no flag: when left Nothing, their elements are
    ''' simply not written.
    ''' </summary>
    Private dadosSessaoField As sessionED
    
    Private expedienteEDField As expedienteED
    
    ''' <summary>
    ''' Defaults to 0, but with its flag still False that 0 is never sent, so a real 0 and an absent
    ''' value stay distinct.
    ''' </summary>
    Private nroIntExpedienteField As Integer
    
    Private nroIntExpedienteFieldSpecified As Boolean
    
    Private nroIntFiscalizExpedienteField As Integer
    
    Private nroIntFiscalizExpedienteFieldSpecified As Boolean
    
    Private nroIntFiscalizacaoField As Integer
    
    Private nroIntFiscalizacaoFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set
            Me.dadosSessaoField = value
            ' The event fires on every assignment, even when the new value equals the old one, so
            ' listeners can receive repeated notifications.
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property expedienteED() As expedienteED
        Get
            Return Me.expedienteEDField
        End Get
        Set
            Me.expedienteEDField = value
            Me.RaisePropertyChanged("expedienteED")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property nroIntExpediente() As Integer
        Get
            Return Me.nroIntExpedienteField
        End Get
        Set
            Me.nroIntExpedienteField = value
            Me.RaisePropertyChanged("nroIntExpediente")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntExpedienteSpecified() As Boolean
        Get
            ' When a document containing nroIntExpediente is deserialized, XmlSerializer sets this
            ' flag to True. On write, False drops the element whatever the number holds:
            ' nroIntExpediente = 57 with the flag False produces no nroIntExpediente element.
            Return Me.nroIntExpedienteFieldSpecified
        End Get
        Set
            Me.nroIntExpedienteFieldSpecified = value
            Me.RaisePropertyChanged("nroIntExpedienteSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nroIntFiscalizExpediente() As Integer
        Get
            Return Me.nroIntFiscalizExpedienteField
        End Get
        Set
            Me.nroIntFiscalizExpedienteField = value
            Me.RaisePropertyChanged("nroIntFiscalizExpediente")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntFiscalizExpedienteSpecified() As Boolean
        Get
            ' Same rule as the other flags: it must be True, and nroIntFiscalizExpediente set, for
            ' that element to be written.
            Return Me.nroIntFiscalizExpedienteFieldSpecified
        End Get
        Set
            Me.nroIntFiscalizExpedienteFieldSpecified = value
            Me.RaisePropertyChanged("nroIntFiscalizExpedienteSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property nroIntFiscalizacao() As Integer
        Get
            Return Me.nroIntFiscalizacaoField
        End Get
        Set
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name travels as a plain string, so renaming a property without editing its literal
    ''' leaves listeners watching the old name. RaiseEvent does nothing when no handler is attached,
    ''' so an object with no listeners costs only the event-args allocation.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
