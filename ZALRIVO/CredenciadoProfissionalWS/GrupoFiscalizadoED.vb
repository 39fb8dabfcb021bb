' Carries one grupoFiscalizadoED XML element for XmlSerializer, including an array of
' itemFiscalizadoED entries, and raises PropertyChanged from every setter. Each property wraps one
' private field. The three Integer members, codServico, nroIntFiscalizacao and
' nroIntGrupoFiscalizado, each pair with a Boolean ...Specified flag that controls whether the
' number is written. The name string, the sessionED reference and the array are written only when
' they are not Nothing. Order values 0 to 5 fix the sequence codServico, dadosSessao,
' itensFiscalizados, nomeGrupoFiscalizado, nroIntFiscalizacao, nroIntGrupoFiscalizado.
Imports System.ComponentModel

Namespace CredenciadoProfissionalWS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
Public Class grupoFiscalizadoED
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to 0 and is only serialized when codServicoFieldSpecified is True. Setting
    ''' codServico does not raise the flag.
    ''' </summary>
    Private codServicoField As Integer
    
    Private codServicoFieldSpecified As Boolean
    
    Private dadosSessaoField As sessionED
    
    ''' <summary>
    ''' Because the property uses XmlElementAttribute rather than XmlArrayAttribute, each array item
    ''' becomes its own itensFiscalizados element directly inside grupoFiscalizadoED, with no
    ''' wrapper. An array of three items yields three sibling elements, and a Nothing array yields
    ''' none.
    ''' </summary>
    Private itensFiscalizadosField() As itemFiscalizadoED
    
    ''' <summary>
    ''' A Nothing string leaves the nomeGrupoFiscalizado element out of the XML.
    ''' </summary>
    Private nomeGrupoFiscalizadoField As String
    
    Private nroIntFiscalizacaoField As Integer
    
    Private nroIntFiscalizacaoFieldSpecified As Boolean
    
    Private nroIntGrupoFiscalizadoField As Integer
    
    Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codServico() As Integer
        Get
            Return Me.codServicoField
        End Get
        Set
            Me.codServicoField = value
            Me.RaisePropertyChanged("codServico")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codServicoSpecified() As Boolean
        Get
            Return Me.codServicoFieldSpecified
        End Get
        Set
            Me.codServicoFieldSpecified = value
            Me.RaisePropertyChanged("codServicoSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute("itensFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
    Public Property itensFiscalizados() As itemFiscalizadoED()
        Get
            ' Returns the stored array itself, so replacing an entry in place changes this object
            ' without raising PropertyChanged. Only assigning a whole new array notifies
            ' listeners.
            Return Me.itensFiscalizadosField
        End Get
        Set
            ' IsNullable on this element makes a Nothing entry inside the array serialize as an
            ' itensFiscalizados element marked xsi:nil="true", so the positions of the other items
            ' are kept.
            Me.itensFiscalizadosField = value
            Me.RaisePropertyChanged("itensFiscalizados")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nomeGrupoFiscalizado() As String
        Get
            Return Me.nomeGrupoFiscalizadoField
        End Get
        Set
            Me.nomeGrupoFiscalizadoField = value
            Me.RaisePropertyChanged("nomeGrupoFiscalizado")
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
            ' Set to True by XmlSerializer when the incoming XML contains nroIntFiscalizacao. A
            ' caller building a request must set it alongside the value.
            Return Me.nroIntFiscalizacaoFieldSpecified
        End Get
        Set
            Me.nroIntFiscalizacaoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nroIntGrupoFiscalizado() As Integer
        Get
            Return Me.nroIntGrupoFiscalizadoField
        End Get
        Set
            Me.nroIntGrupoFiscalizadoField = value
            Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
        Get
            ' When False on write, nroIntGrupoFiscalizado is omitted even if it holds a non-zero
            ' number such as 8.
            Return Me.nroIntGrupoFiscalizadoFieldSpecified
        End Get
        Set
            Me.nroIntGrupoFiscalizadoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The string must match the property name exactly for binding listeners to react. Handlers run
    ''' synchronously inside the setter, after the field is already updated.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
