Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS

    ''' <summary>
    ''' Cancellation reason record. It is also nested inside cancelamentoJuizoAdmED, which repeats
    ''' its number as a plain field.
    ''' </summary>
    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")> _
    Public Class motivoCancJuizoAdmED
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Session data goes out as the first child element (Order 0), ahead of descricao and the
        ''' number, so the element order stays fixed whatever order the properties are set in.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nroIntMotCancJuizoAdmField As Integer

        ''' <summary>
        ''' Backing flag for nroIntMotCancJuizoAdmSpecified; it starts False, so a new instance
        ''' sends no number until the flag is set.
        ''' </summary>
        Private nroIntMotCancJuizoAdmFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' Each setter raises PropertyChanged on every assignment, even when the new value
                ' equals the old one, so listeners may see repeated notices.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Second element (Order 1); a Nothing description is left out of the XML rather than
        ''' written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' The number is omitted while nroIntMotCancJuizoAdmSpecified is False, even when the value
        ''' is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property nroIntMotCancJuizoAdm() As Integer
            Get
                Return Me.nroIntMotCancJuizoAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntMotCancJuizoAdmField = value
                Me.RaisePropertyChanged("nroIntMotCancJuizoAdm")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself; XmlSerializer pairs it with
        ''' nroIntMotCancJuizoAdm by the name-plus-Specified convention, and on reading sets it True
        ''' only when the number element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotCancJuizoAdmSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJuizoAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntMotCancJuizoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJuizoAdmSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The event is Nothing until a handler is attached, and RaiseEvent then does nothing, so
        ''' setters work with no listeners.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name string must equal the property name for listeners to match it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
