' Holds one servidorED record exchanged with the CafServidorWS service, shaped for XmlSerializer
' and for data binding. Each property reads or writes a private backing field, and every set
' raises PropertyChanged with the property's name, even when the value does not change. Each
' value-type member is paired with an XmlIgnore'd Specified flag. XmlSerializer writes such an
' element only while its flag is True and sets the flag when it reads the element, so callers must
' set both.
Option Strict On
Option Explicit On


Namespace CafServidorWS
    
    ''' <summary>
    ''' XmlType places the type in the servidor namespace, and Serializable also allows binary
    ''' serialization of the backing fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://servidor.caf.teltalix.com/")>  _
    Public Class servidorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields have no initializers, so arrays and strings start as Nothing and numbers
        ''' start at zero.
        ''' </summary>
        Private afastamentosField() As afastamentoServidorED
        
        Private codOperKsca01Field As Long
        
        ''' <summary>
        ''' Paired with codOperKsca01Field: while this stays False, the number is left out of the
        ''' XML even when it is non-zero.
        ''' </summary>
        Private codOperKsca01FieldSpecified As Boolean
        
        Private cpfServidorField As Long
        
        Private cpfServidorFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private emailField As String
        
        Private listaServidorTpServidorEDField() As servidorTpServidorED
        
        Private nomeServidorField As String
        
        Private nroCelularField As Long
        
        Private nroCelularFieldSpecified As Boolean
        
        Private nroIntServidorField As Integer
        
        Private nroIntServidorFieldSpecified As Boolean
        
        Private nroMatriculaIdField As Long
        
        Private nroMatriculaIdFieldSpecified As Boolean
        
        Private siglaClienteKsca01Field As String
        
        ''' <summary>
        ''' SByte limits the value to the range -128 to 127, matching the XML byte type.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable lets null entries inside the array be written as nil elements, so their
        ''' positions are kept. Order 0 makes this the first child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("afastamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentos() As afastamentoServidorED()
            Get
                Return Me.afastamentosField
            End Get
            Set
                Me.afastamentosField = value
                ' Raised after the field is assigned, so handlers that read the property see the
                ' new value.
                Me.RaisePropertyChanged("afastamentos")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this value alone does not set codOperKsca01Specified; without that flag,
        ''' XmlSerializer omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperKsca01() As Long
            Get
                Return Me.codOperKsca01Field
            End Get
            Set
                Me.codOperKsca01Field = value
                Me.RaisePropertyChanged("codOperKsca01")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer reads it only to decide
        ''' whether codOperKsca01 is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperKsca01Specified() As Boolean
            Get
                Return Me.codOperKsca01FieldSpecified
            End Get
            Set
                Me.codOperKsca01FieldSpecified = value
                Me.RaisePropertyChanged("codOperKsca01Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfServidor() As Long
            Get
                Return Me.cpfServidorField
            End Get
            Set
                Me.cpfServidorField = value
                Me.RaisePropertyChanged("cpfServidor")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for cpfServidor, which follows the same rule: set it True or the element is omitted
        ''' on send.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfServidorSpecified() As Boolean
            Get
                Return Me.cpfServidorFieldSpecified
            End Get
            Set
                Me.cpfServidorFieldSpecified = value
                Me.RaisePropertyChanged("cpfServidorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao is a reference type, so it needs no Specified flag; a Nothing value is
        ''' simply not written.
        ''' </summary>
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
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as afastamentos, at position 5 in the element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaServidorTpServidorED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaServidorTpServidorED() As servidorTpServidorED()
            Get
                Return Me.listaServidorTpServidorEDField
            End Get
            Set
                Me.listaServidorTpServidorEDField = value
                Me.RaisePropertyChanged("listaServidorTpServidorED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeServidor() As String
            Get
                Return Me.nomeServidorField
            End Get
            Set
                Me.nomeServidorField = value
                Me.RaisePropertyChanged("nomeServidor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroCelular() As Long
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        ''' <summary>
        ''' A nroCelular received from the service sets this flag to True during deserialization,
        ''' which tells a present zero apart from a missing value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCelularSpecified() As Boolean
            Get
                Return Me.nroCelularFieldSpecified
            End Get
            Set
                Me.nroCelularFieldSpecified = value
                Me.RaisePropertyChanged("nroCelularSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntServidor() As Integer
            Get
                Return Me.nroIntServidorField
            End Get
            Set
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServidorSpecified() As Boolean
            Get
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroMatriculaId() As Long
            Get
                Return Me.nroMatriculaIdField
            End Get
            Set
                Me.nroMatriculaIdField = value
                Me.RaisePropertyChanged("nroMatriculaId")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroMatriculaId, read by XmlSerializer in the same way as the other flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMatriculaIdSpecified() As Boolean
            Get
                Return Me.nroMatriculaIdFieldSpecified
            End Get
            Set
                Me.nroMatriculaIdFieldSpecified = value
                Me.RaisePropertyChanged("nroMatriculaIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property siglaClienteKsca01() As String
            Get
                Return Me.siglaClienteKsca01Field
            End Get
            Set
                Me.siglaClienteKsca01Field = value
                Me.RaisePropertyChanged("siglaClienteKsca01")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 makes this the last element written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for tpSituacao; while it is False, the element is omitted even though
        ''' tpSituacaoField holds 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Lets binding clients track changes; every setter above, the Specified flags included,
        ''' raises this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise notifications for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
