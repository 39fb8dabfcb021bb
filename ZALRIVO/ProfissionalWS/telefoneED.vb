' Carries one telephone record for the same service namespace, with the caller's session data
' embedded as its first child element. Like sessionED, each setter stores its field and raises
' PropertyChanged on every assignment. Order fixes the element sequence, and only k193Seq has a
' Specified flag deciding whether it is written.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ProfissionalWS
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class telefoneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a whole sessionED, which is serialized as a nested element with its own ordered
        ''' children. A null reference omits the element entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k193CodEmpresaField As String
        
        Private k193DddField As String
        
        Private k193NroFoneField As String
        
        Private k193NroRamalField As String
        
        ''' <summary>
        ''' Short maps to xs:short, so values outside -32768 to 32767 cannot be held here.
        ''' </summary>
        Private k193SeqField As Short
        
        Private k193SeqFieldSpecified As Boolean
        
        ''' <summary>
        ''' Assigning a new sessionED raises dadosSessao here only. Changes made later inside that
        ''' sessionED raise events on it, not on this object.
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
        Public Property k193CodEmpresa() As String
            Get
                Return Me.k193CodEmpresaField
            End Get
            Set
                Me.k193CodEmpresaField = value
                Me.RaisePropertyChanged("k193CodEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k193Ddd() As String
            Get
                Return Me.k193DddField
            End Get
            Set
                Me.k193DddField = value
                Me.RaisePropertyChanged("k193Ddd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k193NroFone() As String
            Get
                Return Me.k193NroFoneField
            End Get
            Set
                Me.k193NroFoneField = value
                Me.RaisePropertyChanged("k193NroFone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k193NroRamal() As String
            Get
                Return Me.k193NroRamalField
            End Get
            Set
                Me.k193NroRamalField = value
                Me.RaisePropertyChanged("k193NroRamal")
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted only when k193SeqSpecified is True. Setting a sequence number alone leaves it
        ''' out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k193Seq() As Short
            Get
                Return Me.k193SeqField
            End Get
            Set
                Me.k193SeqField = value
                Me.RaisePropertyChanged("k193Seq")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd companion read by XmlSerializer by name. It defaults to False and is set to
        ''' True on reading only if the k193Seq element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k193SeqSpecified() As Boolean
            Get
                Return Me.k193SeqFieldSpecified
            End Get
            Set
                Me.k193SeqFieldSpecified = value
                Me.RaisePropertyChanged("k193SeqSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Safe to call with no handlers attached, because RaiseEvent skips a null delegate. The
        ''' string passed must match the property name exactly for binding listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
