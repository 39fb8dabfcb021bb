' Holds a record for XML exchange with a web service. It combines a help text, a session object,
' three nested objects and four numeric values. Each setter stores its value and then raises
' PropertyChanged with the property's name. XmlSerializer writes the elements in Order 0 through
' 8. The three Integer members and the SByte member each carry a Specified flag deciding whether
' they are written; the nested and string members are omitted only when Nothing.
Option Strict Off
Option Explicit On

Namespace FiscalizacaoWS
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
Public Class tipoProcessoCriterioCdvED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ajudaField As String
    
    ''' <summary>
    ''' The nested objects are serialized as child elements built from their own members. Holding a
    ''' reference here means later changes to that object show up when this record is serialized.
    ''' </summary>
    Private controlePropriedadesField As controlePropriedades
    
    ''' <summary>
    ''' criterioFiscCdvED and nroIntCritFiscCdv are stored separately. Setting one never updates the
    ''' other, so callers keep them in agreement.
    ''' </summary>
    Private criterioFiscCdvEDField As criterioFiscCdvED
    
    Private dadosSessaoField As sessionED
    
    Private nroIntCritFiscCdvField As Integer
    
    Private nroIntCritFiscCdvFieldSpecified As Boolean
    
    Private nroIntTpProcCritCdvField As Integer
    
    Private nroIntTpProcCritCdvFieldSpecified As Boolean
    
    Private tipoProcessoEDField As tipoProcessoED
    
    Private tipoProcessoKvin83dField As Integer
    
    Private tipoProcessoKvin83dFieldSpecified As Boolean
    
    Private tpSituacaoField As SByte
    
    Private tpSituacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' ajuda has Order 0, so its element is written first when present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property ajuda() As String
        Get
            Return Me.ajudaField
        End Get
        Set
            Me.ajudaField = value
            Me.RaisePropertyChanged("ajuda")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property controlePropriedades() As controlePropriedades
        Get
            Return Me.controlePropriedadesField
        End Get
        Set
            Me.controlePropriedadesField = value
            Me.RaisePropertyChanged("controlePropriedades")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property criterioFiscCdvED() As criterioFiscCdvED
        Get
            Return Me.criterioFiscCdvEDField
        End Get
        Set
            Me.criterioFiscCdvEDField = value
            Me.RaisePropertyChanged("criterioFiscCdvED")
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
    Public Property nroIntCritFiscCdv() As Integer
        Get
            Return Me.nroIntCritFiscCdvField
        End Get
        Set
            ' Setting nroIntCritFiscCdv leaves nroIntCritFiscCdvSpecified as it was, and the value
            ' is not sent until that flag is True.
            Me.nroIntCritFiscCdvField = value
            Me.RaisePropertyChanged("nroIntCritFiscCdv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntCritFiscCdvSpecified() As Boolean
        Get
            Return Me.nroIntCritFiscCdvFieldSpecified
        End Get
        Set
            Me.nroIntCritFiscCdvFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCritFiscCdvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nroIntTpProcCritCdv() As Integer
        Get
            Return Me.nroIntTpProcCritCdvField
        End Get
        Set
            Me.nroIntTpProcCritCdvField = value
            ' After reading, a 0 here with the flag False means the element was absent.
            Me.RaisePropertyChanged("nroIntTpProcCritCdv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntTpProcCritCdvSpecified() As Boolean
        Get
            Return Me.nroIntTpProcCritCdvFieldSpecified
        End Get
        Set
            Me.nroIntTpProcCritCdvFieldSpecified = value
            Me.RaisePropertyChanged("nroIntTpProcCritCdvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property tipoProcessoED() As tipoProcessoED
        Get
            Return Me.tipoProcessoEDField
        End Get
        Set
            ' tipoProcessoED is independent of tipoProcessoKvin83d; neither setter changes the
            ' other.
            Me.tipoProcessoEDField = value
            Me.RaisePropertyChanged("tipoProcessoED")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property tipoProcessoKvin83d() As Integer
        Get
            Return Me.tipoProcessoKvin83dField
        End Get
        Set
            ' A value of 0 is written only while tipoProcessoKvin83dSpecified is True.
            Me.tipoProcessoKvin83dField = value
            Me.RaisePropertyChanged("tipoProcessoKvin83d")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tipoProcessoKvin83dSpecified() As Boolean
        Get
            Return Me.tipoProcessoKvin83dFieldSpecified
        End Get
        Set
            Me.tipoProcessoKvin83dFieldSpecified = value
            Me.RaisePropertyChanged("tipoProcessoKvin83dSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property tpSituacao() As SByte
        Get
            Return Me.tpSituacaoField
        End Get
        Set
            ' SByte limits this to -128 through 127, and an incoming value outside that range
            ' makes deserialization fail.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously after the field is stored, on every set, even when the value
        ' is unchanged.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
