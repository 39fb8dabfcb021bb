' Carries a session, a descricao text, a nested motivoCancExpedienteED and three integer numbers,
' so they can be sent to and read from the service as XML. XmlSerializer reads and writes the
' public properties in the element order set by their Order values. Each setter stores into its
' private field and then calls RaisePropertyChanged, so bound listeners learn of the change. Each
' Integer is paired with a Boolean Specified flag that the serializer checks, and assigning the
' number alone does not make it appear in the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics

Namespace DadosCredenciadoWS
	
	    ''' <summary>
	    ''' The XmlType namespace places this type's elements in the service's namespace. Because
	    ''' the members use Order, any new serialized member must also get an Order value, or
	    ''' XmlSerializer rejects the type.
	    ''' </summary>
	    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class cancelamentoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private motivoCancelamentoExpedienteEDField As motivoCancExpedienteED
        
        Private nroIntCancExpedienteField As Integer
        
        ''' <summary>
        ''' Backing flag for nroIntCancExpedienteSpecified. It is False by default, so a new object
        ''' sends no nroIntCancExpediente element even after the number was assigned.
        ''' </summary>
        Private nroIntCancExpedienteFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntMotCancExpedienteField As Integer
        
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
                ' A descricao of Nothing is left out of the XML, since reference-typed members
                ' need no Specified flag.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property motivoCancelamentoExpedienteED() As motivoCancExpedienteED
            Get
                Return Me.motivoCancelamentoExpedienteEDField
            End Get
            Set
                Me.motivoCancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoExpedienteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCancExpediente() As Integer
            Get
                Return Me.nroIntCancExpedienteField
            End Get
            Set
                ' Also set nroIntCancExpedienteSpecified to True when this value must be sent.
                ' With the flag False, a value of 42 is still left out of the XML, and an Integer
                ' cannot be Nothing to signal that it is absent.
                Me.nroIntCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntCancExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntCancExpedienteFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True while reading when the element is present, so
                ' False after deserialization means the element was missing, not that it was zero.
                Me.nroIntCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancExpedienteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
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
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from every setter, the Specified flags included, with the property's name passed
        ''' as text.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged on each assignment, even when the new value equals the old one.
        ''' The string passed must match the property name exactly, or listeners bound by name will
        ''' not refresh. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
	
End Namespace
