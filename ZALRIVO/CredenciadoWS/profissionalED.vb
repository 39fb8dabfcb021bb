Option Strict Off
Option Explicit On

Namespace CredenciadoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class profissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Neither string field has a Specified flag, so XmlSerializer writes each one whenever it
        ''' holds a value. When it is Nothing the element is left out, because the attributes set no
        ''' IsNullable.
        ''' </summary>
        Private cafPenalidadeDescricaoField As String
        
        Private cafPenalidadeTextoKgid260Field As String
        
        ''' <summary>
        ''' Each Integer value from here to k228SamdValid is paired with a Boolean flag. An Integer
        ''' cannot be Nothing, so only the flag decides whether the value goes on the wire. A new
        ''' instance holds 0 with the flag False.
        ''' </summary>
        Private k228HmsTransField As Integer
        
        ''' <summary>
        ''' XmlSerializer finds this flag by the XxxSpecified naming rule. It starts False, so
        ''' k228HmsTrans stays off the wire until the flag is set, even after the value is assigned.
        ''' </summary>
        Private k228HmsTransFieldSpecified As Boolean
        
        Private k228SamdEncvincField As Integer
        
        Private k228SamdEncvincFieldSpecified As Boolean
        
        Private k228SamdImposicField As Integer
        
        Private k228SamdImposicFieldSpecified As Boolean
        
        Private k228SamdTransField As Integer
        
        Private k228SamdTransFieldSpecified As Boolean
        
        Private k228SamdValidField As Integer
        
        Private k228SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field is a Long rather than an Integer, so values past 2,147,483,647 still fit.
        ''' Like the Integer fields, it is sent only when its flag is True.
        ''' </summary>
        Private k228ValorMultaField As Long
        
        Private k228ValorMultaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers 0 to 7 fix the sequence of the elements in the XML, so renumbering them
        ''' changes what the service receives. Unqualified writes the child elements without the
        ''' type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cafPenalidadeDescricao() As String
            Get
                Return Me.cafPenalidadeDescricaoField
            End Get
            Set
                Me.cafPenalidadeDescricaoField = value
                ' The event is raised after the field is stored, so a handler that reads the
                ' property sees the new value. It fires on every set, including a set to the same
                ' value.
                Me.RaisePropertyChanged("cafPenalidadeDescricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cafPenalidadeTextoKgid260() As String
            Get
                Return Me.cafPenalidadeTextoKgid260Field
            End Get
            Set
                Me.cafPenalidadeTextoKgid260Field = value
                Me.RaisePropertyChanged("cafPenalidadeTextoKgid260")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning here leaves k228HmsTransSpecified untouched. For example, k228HmsTrans = 5
        ''' alone sends no element, while also setting k228HmsTransSpecified = True sends the
        ''' element holding 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k228HmsTrans() As Integer
            Get
                Return Me.k228HmsTransField
            End Get
            Set
                Me.k228HmsTransField = value
                Me.RaisePropertyChanged("k228HmsTrans")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. On reading, XmlSerializer sets it True
        ''' when the element was present, so after a read it tells a received 0 apart from an absent
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228HmsTransSpecified() As Boolean
            Get
                Return Me.k228HmsTransFieldSpecified
            End Get
            Set
                Me.k228HmsTransFieldSpecified = value
                Me.RaisePropertyChanged("k228HmsTransSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k228SamdEncvinc() As Integer
            Get
                Return Me.k228SamdEncvincField
            End Get
            Set
                Me.k228SamdEncvincField = value
                Me.RaisePropertyChanged("k228SamdEncvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228SamdEncvincSpecified() As Boolean
            Get
                Return Me.k228SamdEncvincFieldSpecified
            End Get
            Set
                Me.k228SamdEncvincFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdEncvincSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k228SamdImposic() As Integer
            Get
                Return Me.k228SamdImposicField
            End Get
            Set
                Me.k228SamdImposicField = value
                Me.RaisePropertyChanged("k228SamdImposic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228SamdImposicSpecified() As Boolean
            Get
                Return Me.k228SamdImposicFieldSpecified
            End Get
            Set
                Me.k228SamdImposicFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdImposicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k228SamdTrans() As Integer
            Get
                Return Me.k228SamdTransField
            End Get
            Set
                Me.k228SamdTransField = value
                Me.RaisePropertyChanged("k228SamdTrans")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228SamdTransSpecified() As Boolean
            Get
                Return Me.k228SamdTransFieldSpecified
            End Get
            Set
                Me.k228SamdTransFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdTransSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k228SamdValid() As Integer
            Get
                Return Me.k228SamdValidField
            End Get
            Set
                Me.k228SamdValidField = value
                Me.RaisePropertyChanged("k228SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228SamdValidSpecified() As Boolean
            Get
                Return Me.k228SamdValidFieldSpecified
            End Get
            Set
                Me.k228SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdValidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k228ValorMulta() As Long
            Get
                Return Me.k228ValorMultaField
            End Get
            Set
                Me.k228ValorMultaField = value
                Me.RaisePropertyChanged("k228ValorMulta")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag raises its own notice under the name k228ValorMultaSpecified, separate
        ''' from the value's notice. A listener watching only k228ValorMulta does not see changes to
        ''' whether the value is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k228ValorMultaSpecified() As Boolean
            Get
                Return Me.k228ValorMultaFieldSpecified
            End Get
            Set
                Me.k228ValorMultaFieldSpecified = value
                Me.RaisePropertyChanged("k228ValorMultaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are kept in the hidden backing field PropertyChangedEvent that Visual Basic
        ''' creates for the event, and RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed on another thread
            ' between the check and the call cannot turn the call into one on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing, so setters
            ' still work on instances that nobody listens to.
            If (Not (propertyChanged) Is Nothing) Then
                ' The handlers in the invocation list run in order on the calling thread. If one
                ' throws, the rest do not run and the exception leaves the property setter after
                ' the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
