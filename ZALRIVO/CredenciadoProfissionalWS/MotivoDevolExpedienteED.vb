' Carries one motivoDevolExpedienteED XML element for XmlSerializer in the fixed order
' dadosSessao, descricao, nroIntMotDevolExpediente, and raises PropertyChanged from each setter.
Imports System.ComponentModel

Namespace CredenciadoProfissionalWS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
Public Class motivoDevolExpedienteED
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This reference and the descricao string have no flag. Either one is simply not written when
    ''' it is Nothing.
    ''' </summary>
    Private dadosSessaoField As sessionED
    
    Private descricaoField As String
    
    ''' <summary>
    ''' Only serialized when nroIntMotDevolExpedienteFieldSpecified is True; otherwise its default 0
    ''' never reaches the XML.
    ''' </summary>
    Private nroIntMotDevolExpedienteField As Integer
    
    Private nroIntMotDevolExpedienteFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property nroIntMotDevolExpediente() As Integer
        Get
            Return Me.nroIntMotDevolExpedienteField
        End Get
        Set
            Me.nroIntMotDevolExpedienteField = value
            Me.RaisePropertyChanged("nroIntMotDevolExpediente")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntMotDevolExpedienteSpecified() As Boolean
        Get
            ' XmlSerializer sets this to True when it reads the element. On write, False drops
            ' nroIntMotDevolExpediente even when it holds a value such as 4, so set it together
            ' with the number.
            Return Me.nroIntMotDevolExpedienteFieldSpecified
        End Get
        Set
            Me.nroIntMotDevolExpedienteFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires for every assignment, even when the value has not changed, and does nothing when no
    ''' handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
