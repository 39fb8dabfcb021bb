' Carries a session, a descricao text and the integer nroIntMotCancExpediente, with its Specified
' flag, for XML exchange with the service. The properties serialize in Order 0 to 2, and each
' setter stores its field and then calls RaisePropertyChanged. cancelamentoExpedienteED holds an
' instance of this type in its motivoCancelamentoExpedienteED property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics

Namespace DadosCredenciadoWS
	
	    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class motivoCancExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntMotCancExpedienteField As Integer
        
        ''' <summary>
        ''' False until set, so nroIntMotCancExpediente is omitted from the XML by default. A value
        ''' of 7 assigned without also setting nroIntMotCancExpedienteSpecified to True is not sent.
        ''' </summary>
        Private nroIntMotCancExpedienteFieldSpecified As Boolean
        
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
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                ' The same number also exists as cancelamentoExpedienteED.nroIntMotCancExpediente.
                ' The two are separate fields, and setting one does not update the other.
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                ' While reading, XmlSerializer sets this to True only when the element appears.
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires PropertyChanged with the given name on every call, and the string must match the
        ''' property name for listeners that bind by name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
	
End Namespace
