' Holds the data of a cancellation record that is sent to and received from the report web service
' as XML, one property per element. XmlSerializer writes the elements in the Order given on each
' property and fills them back through the same setters on reading. Each Long or Integer property
' is paired with an XmlIgnore'd Specified flag that decides whether its element is written, while
' string and object properties are left out when Nothing. Every setter stores its value and then
' raises PropertyChanged through one shared helper.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    ''' <summary>
    ''' XmlType puts this complex type in the service's namespace, while the Unqualified form on
    ''' each property writes the child elements without a namespace prefix. DebuggerStepThrough
    ''' makes the debugger step over these trivial accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class cancelamentoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long defaults to 0, which cannot be told apart from a real 0;
        ''' codUsuarioCancelamentoFieldSpecified carries that distinction.
        ''' </summary>
        Private codUsuarioCancelamentoField As Long
        
        ''' <summary>
        ''' False by default, so a new object sends no codUsuarioCancelamento element, even after a
        ''' value is assigned, until this flag is set to True.
        ''' </summary>
        Private codUsuarioCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested session object, written as a child element built from sessionED's own properties;
        ''' when left Nothing, the element is omitted.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private motivoCancelamentoFiscalizacaoEDField As motivoCancelamentoFiscalizacaoED
        
        Private nomeUsuarioCancelamentoField As String
        
        Private nroIntCancFiscalizField As Integer
        
        Private nroIntCancFiscalizFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntMotCancFiscalizField As Integer
        
        Private nroIntMotCancFiscalizFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codUsuarioCancelamento() As Long
            Get
                Return Me.codUsuarioCancelamentoField
            End Get
            Set
                ' Assigning the value does not change codUsuarioCancelamentoSpecified; callers
                ' must set both, while deserialization sets both when the element is present.
                Me.codUsuarioCancelamentoField = value
                ' Raised on every assignment, even when the value is unchanged, and also while
                ' XmlSerializer fills the object from a response.
                Me.RaisePropertyChanged("codUsuarioCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuarioCancelamentoSpecified() As Boolean
            Get
                Return Me.codUsuarioCancelamentoFieldSpecified
            End Get
            Set
                ' XmlSerializer finds this flag by the member name plus Specified, and the
                ' XmlIgnore attribute keeps the flag itself from being written as an element.
                Me.codUsuarioCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("codUsuarioCancelamentoSpecified")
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoCancelamentoFiscalizacaoED() As motivoCancelamentoFiscalizacaoED
            Get
                Return Me.motivoCancelamentoFiscalizacaoEDField
            End Get
            Set
                ' Example: a reason with descricao filled and nroIntMotCancFiscaliz = 5, but with
                ' its Specified flag False, is written with the description only, so the number 5
                ' never reaches the service.
                Me.motivoCancelamentoFiscalizacaoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeUsuarioCancelamento() As String
            Get
                Return Me.nomeUsuarioCancelamentoField
            End Get
            Set
                Me.nomeUsuarioCancelamentoField = value
                Me.RaisePropertyChanged("nomeUsuarioCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCancFiscaliz() As Integer
            Get
                Return Me.nroIntCancFiscalizField
            End Get
            Set
                ' This element is written at Order 5, after nomeUsuarioCancelamento; changing any
                ' Order value changes the element sequence that the service's schema expects.
                Me.nroIntCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntCancFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancFiscalizSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' As with the other numeric properties, a value of 0 is sent only when
                ' nroIntFiscalizacaoSpecified is True.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotCancFiscaliz() As Integer
            Get
                Return Me.nroIntMotCancFiscalizField
            End Get
            Set
                Me.nroIntMotCancFiscalizField = value
                Me.RaisePropertyChanged("nroIntMotCancFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancFiscalizSpecified() As Boolean
            Get
                Return Me.nroIntMotCancFiscalizFieldSpecified
            End Get
            Set
                Me.nroIntMotCancFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancFiscalizSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is required by INotifyPropertyChanged, and listeners such as data bindings
        ''' receive the property name passed to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter uses this helper. The name passed must match the property exactly, because
        ''' listeners compare strings and ignore names they do not know. With no handlers attached,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
