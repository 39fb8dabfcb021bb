Option Strict Off
Option Explicit On


Namespace TipoDenunciaWS
    
    ''' <summary>
    ''' Holds the message contracts for the exclui request and the excluiLista reply, plus the
    ''' tipoDenunciaED payload. excluiRequest wraps one tipoDenunciaED as arg0 inside an exclui
    ''' element, and excluiListaResponse1 is an empty excluiListaResponse wrapper. tipoDenunciaED
    ''' holds a sessionED, the descricao string and the nroIntTipoDenuncia number, and raises
    ''' PropertyChanged on every set. Its number is written only when its Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped makes the body a single exclui element in the service namespace, with the members
    ''' below as its children in Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        ''' <summary>
        ''' Form Unqualified writes arg0 with no namespace, even though the wrapper is namespaced.
        ''' Changing the form or the name changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDenunciaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing leaves arg0 unset, and the serializer then writes no arg0 element at
        ''' all.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDenunciaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/")>  _
    Public Class tipoDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntTipoDenunciaField As Integer
        
        Private nroIntTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' dadosSessao comes first (Order 0), so the whole sessionED element comes before descricao
        ''' and nroIntTipoDenuncia. A Nothing value omits it.
        ''' </summary>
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
        ''' For example, setting nroIntTipoDenuncia to 5 on its own sends no element, because
        ''' nroIntTipoDenunciaSpecified must also be True. On read, an absent element leaves 0 and
        ''' the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set
                Me.nroIntTipoDenunciaField = value
                Me.RaisePropertyChanged("nroIntTipoDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntTipoDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDenunciaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter calls this. It builds a new PropertyChangedEventArgs on each call and passes
        ''' this instance as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
