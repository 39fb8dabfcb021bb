' Holds a record for XML exchange with a web service: a session object, a description string, four
' Integer values, three Boolean values and two SByte values. Every property setter stores its
' value and then raises PropertyChanged with the property's own name. XmlSerializer emits the
' elements in the sequence fixed by Order, 0 through 10. Each of the nine value members is paired
' with a Specified flag that controls whether it is written and reports whether it was read. The
' string and session members are omitted only when Nothing. Values are stored as given, with no
' range or consistency checks between members.
Option Strict Off
Option Explicit On

Namespace FiscalizacaoWS
''' <summary>
''' The XmlType namespace and the class name together identify this type in the service schema, so
''' neither can change on its own without breaking the match with the XML the service sends and
''' expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
Public Class subCriterioFiscED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dadosSessaoField As sessionED
    
    Private descricaoField As String
    
    Private nroIntCriterioField As Integer
    
    Private nroIntCriterioFieldSpecified As Boolean
    
    Private nroIntCriterioFixoField As Integer
    
    Private nroIntCriterioFixoFieldSpecified As Boolean
    
    Private nroIntSubCriterioFiscField As Integer
    
    Private nroIntSubCriterioFiscFieldSpecified As Boolean
    
    ''' <summary>
    ''' For the Boolean members the flag matters most. A False value and an absent element both
    ''' leave possuiAssociacao False, and only possuiAssociacaoSpecified tells them apart after
    ''' reading.
    ''' </summary>
    Private possuiAssociacaoField As Boolean
    
    Private possuiAssociacaoFieldSpecified As Boolean
    
    Private possuiAssociacaoAtivaField As Boolean
    
    Private possuiAssociacaoAtivaFieldSpecified As Boolean
    
    Private possuiAvaliacaoField As Boolean
    
    Private possuiAvaliacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte holds -128 to 127. XmlSerializer maps it to the XML byte type, so an incoming value
    ''' such as 200 makes deserialization fail rather than wrap.
    ''' </summary>
    Private tipoAssociacaoField As SByte
    
    Private tipoAssociacaoFieldSpecified As Boolean
    
    Private tipoProcessoField As Integer
    
    Private tipoProcessoFieldSpecified As Boolean
    
    Private tpSituacaoField As SByte
    
    Private tpSituacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference members have no Specified flag. When dadosSessao is Nothing the element is simply
    ''' not written, and when it is absent on reading the property stays Nothing.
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
    
    ''' <summary>
    ''' An empty string is written as an empty descricao element, while Nothing omits it. After
    ''' reading, the two cases remain distinguishable.
    ''' </summary>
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
    ''' Once any member uses Order, XmlSerializer requires Order on every serialized element member.
    ''' A new property needs its own unique Order number placed where the schema sequence puts it,
    ''' or creating the serializer fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property nroIntCriterio() As Integer
        Get
            Return Me.nroIntCriterioField
        End Get
        Set
            Me.nroIntCriterioField = value
            Me.RaisePropertyChanged("nroIntCriterio")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer reads this flag before writing nroIntCriterio and sets it to True when that
    ''' element is parsed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntCriterioSpecified() As Boolean
        Get
            Return Me.nroIntCriterioFieldSpecified
        End Get
        Set
            Me.nroIntCriterioFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCriterioSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nroIntCriterioFixo() As Integer
        Get
            Return Me.nroIntCriterioFixoField
        End Get
        Set
            ' Only the value changes here; nroIntCriterioFixoSpecified must be set True separately
            ' for the value to be sent.
            Me.nroIntCriterioFixoField = value
            Me.RaisePropertyChanged("nroIntCriterioFixo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntCriterioFixoSpecified() As Boolean
        Get
            Return Me.nroIntCriterioFixoFieldSpecified
        End Get
        Set
            Me.nroIntCriterioFixoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCriterioFixoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property nroIntSubCriterioFisc() As Integer
        Get
            Return Me.nroIntSubCriterioFiscField
        End Get
        Set
            Me.nroIntSubCriterioFiscField = value
            Me.RaisePropertyChanged("nroIntSubCriterioFisc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntSubCriterioFiscSpecified() As Boolean
        Get
            Return Me.nroIntSubCriterioFiscFieldSpecified
        End Get
        Set
            Me.nroIntSubCriterioFiscFieldSpecified = value
            Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property possuiAssociacao() As Boolean
        Get
            Return Me.possuiAssociacaoField
        End Get
        Set
            ' Setting False here without setting possuiAssociacaoSpecified sends no element at
            ' all, so the receiver sees the value as missing rather than False.
            Me.possuiAssociacaoField = value
            Me.RaisePropertyChanged("possuiAssociacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property possuiAssociacaoSpecified() As Boolean
        Get
            Return Me.possuiAssociacaoFieldSpecified
        End Get
        Set
            Me.possuiAssociacaoFieldSpecified = value
            Me.RaisePropertyChanged("possuiAssociacaoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property possuiAssociacaoAtiva() As Boolean
        Get
            Return Me.possuiAssociacaoAtivaField
        End Get
        Set
            ' possuiAssociacaoAtiva is stored independently of possuiAssociacao; nothing here
            ' keeps the two consistent. For example, an active association can be True while
            ' possuiAssociacao is False.
            Me.possuiAssociacaoAtivaField = value
            Me.RaisePropertyChanged("possuiAssociacaoAtiva")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property possuiAssociacaoAtivaSpecified() As Boolean
        Get
            Return Me.possuiAssociacaoAtivaFieldSpecified
        End Get
        Set
            Me.possuiAssociacaoAtivaFieldSpecified = value
            Me.RaisePropertyChanged("possuiAssociacaoAtivaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property possuiAvaliacao() As Boolean
        Get
            Return Me.possuiAvaliacaoField
        End Get
        Set
            Me.possuiAvaliacaoField = value
            Me.RaisePropertyChanged("possuiAvaliacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property possuiAvaliacaoSpecified() As Boolean
        Get
            Return Me.possuiAvaliacaoFieldSpecified
        End Get
        Set
            Me.possuiAvaliacaoFieldSpecified = value
            Me.RaisePropertyChanged("possuiAvaliacaoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property tipoAssociacao() As SByte
        Get
            Return Me.tipoAssociacaoField
        End Get
        Set
            ' Any SByte is accepted, including negative values, and is written as its decimal text
            ' once tipoAssociacaoSpecified is True.
            Me.tipoAssociacaoField = value
            Me.RaisePropertyChanged("tipoAssociacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tipoAssociacaoSpecified() As Boolean
        Get
            Return Me.tipoAssociacaoFieldSpecified
        End Get
        Set
            Me.tipoAssociacaoFieldSpecified = value
            Me.RaisePropertyChanged("tipoAssociacaoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property tipoProcesso() As Integer
        Get
            Return Me.tipoProcessoField
        End Get
        Set
            ' tipoProcesso and nroIntCriterio are both plain Integers with their own flags, so
            ' either can be sent without the other.
            Me.tipoProcessoField = value
            Me.RaisePropertyChanged("tipoProcesso")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tipoProcessoSpecified() As Boolean
        Get
            Return Me.tipoProcessoFieldSpecified
        End Get
        Set
            Me.tipoProcessoFieldSpecified = value
            Me.RaisePropertyChanged("tipoProcessoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property tpSituacao() As SByte
        Get
            Return Me.tpSituacaoField
        End Get
        Set
            ' As with the other value members, a 0 here is sent only when tpSituacaoSpecified is
            ' True. Otherwise the element is left out.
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
        ' The handler receives this instance and the property name passed by the setter. With no
        ' subscribers, RaiseEvent does nothing, and the event fires even when the assigned value
        ' equals the old one.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
