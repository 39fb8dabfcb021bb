' Carries one fiscalizacaoPdfED XML element for XmlSerializer and raises PropertyChanged from
' every setter. The three String members and the sessionED reference have no flag and are left out
' of the XML whenever they are Nothing. Each of the three numeric members, nroIntFiscPdf,
' nroIntFiscalizacao and tpRelatorio, is paired with a Boolean ...Specified flag. The serializer
' writes the number only when that flag is True, and sets the flag itself when it reads the
' element back. Value and flag are independent fields, so callers filling this object for a
' request must set both.
Imports System.ComponentModel

Namespace CredenciadoProfissionalWS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
Public Class fiscalizacaoPdfED
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order values 0 to 6 give the element sequence arquivoPdfW, caminhoArquivo, dadosSessao,
    ''' nomeArquivo, nroIntFiscPdf, nroIntFiscalizacao, tpRelatorio. Because every serialized member
    ''' carries an Order, adding one in the middle means renumbering the members after it.
    ''' </summary>
    Private arquivoPdfWField As String
    
    Private caminhoArquivoField As String
    
    Private dadosSessaoField As sessionED
    
    Private nomeArquivoField As String
    
    Private nroIntFiscPdfField As Integer
    
    Private nroIntFiscPdfFieldSpecified As Boolean
    
    Private nroIntFiscalizacaoField As Integer
    
    Private nroIntFiscalizacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte limits the value to -128 through 127. Under VB's default overflow checking, converting
    ''' an Integer holding 200 to SByte throws OverflowException before the setter is even reached.
    ''' </summary>
    Private tpRelatorioField As SByte
    
    Private tpRelatorioFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arquivoPdfW() As String
        Get
            Return Me.arquivoPdfWField
        End Get
        Set
            Me.arquivoPdfWField = value
            ' Raised on every assignment, including assigning the same string again.
            Me.RaisePropertyChanged("arquivoPdfW")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property caminhoArquivo() As String
        Get
            Return Me.caminhoArquivoField
        End Get
        Set
            Me.caminhoArquivoField = value
            Me.RaisePropertyChanged("caminhoArquivo")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nomeArquivo() As String
        Get
            Return Me.nomeArquivoField
        End Get
        Set
            Me.nomeArquivoField = value
            Me.RaisePropertyChanged("nomeArquivo")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property nroIntFiscPdf() As Integer
        Get
            Return Me.nroIntFiscPdfField
        End Get
        Set
            Me.nroIntFiscPdfField = value
            Me.RaisePropertyChanged("nroIntFiscPdf")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntFiscPdfSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. On write, False suppresses
            ' nroIntFiscPdf entirely, so nroIntFiscPdf = 12 with the flag False sends nothing.
            Return Me.nroIntFiscPdfFieldSpecified
        End Get
        Set
            Me.nroIntFiscPdfFieldSpecified = value
            Me.RaisePropertyChanged("nroIntFiscPdfSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
            ' Left False, this flag keeps nroIntFiscalizacao from being written; after
            ' deserializing, it shows whether the element was actually present or the 0 is just
            ' the default.
            Return Me.nroIntFiscalizacaoFieldSpecified
        End Get
        Set
            Me.nroIntFiscalizacaoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property tpRelatorio() As SByte
        Get
            ' Reads as 0 when the element was absent from the XML; check tpRelatorioSpecified to
            ' tell that case apart from a real 0.
            Return Me.tpRelatorioField
        End Get
        Set
            Me.tpRelatorioField = value
            Me.RaisePropertyChanged("tpRelatorio")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpRelatorioSpecified() As Boolean
        Get
            Return Me.tpRelatorioFieldSpecified
        End Get
        Set
            Me.tpRelatorioFieldSpecified = value
            Me.RaisePropertyChanged("tpRelatorioSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Listeners receive the property name as a literal string, which must match the property name
    ''' exactly for data binding to pick up the change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
