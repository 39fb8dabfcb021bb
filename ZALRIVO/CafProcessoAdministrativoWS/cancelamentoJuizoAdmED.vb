' Defines cancelamentoJuizoAdmED as an XmlSerializer type with change notification. Its
' reference-typed members (session data, descricao and the motive object) are left out of the XML
' when they are Nothing. Each Integer member is paired with an XmlIgnore'd Specified flag that
' decides whether its element is written at all. Every setter stores the value and then raises
' PropertyChanged with its own property name. Assigning a number does not set its flag, so callers
' must set both.
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace CafProcessoAdministrativoWS

    <Serializable(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")> _
    Public Class cancelamentoJuizoAdmED
        Implements INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private motivoCancJuizoAdmEDField As motivoCancJuizoAdmED

        ''' <summary>
        ''' An Integer defaults to 0, so only the matching Specified flag tells a missing value
        ''' apart from a real 0.
        ''' </summary>
        Private nroIntCancJuizoAdmField As Integer

        ''' <summary>
        ''' Specified pairing: the number's element is written only while this flag is True, and the
        ''' serializer sets the flag True when it reads the element. For example, setting
        ''' nroIntCancJuizoAdm = 42 while the flag is still False sends no nroIntCancJuizoAdm
        ''' element.
        ''' </summary>
        Private nroIntCancJuizoAdmFieldSpecified As Boolean

        Private nroIntJuizoAdmissibilidadeField As Integer

        Private nroIntJuizoAdmissibilidadeFieldSpecified As Boolean

        Private nroIntMotCancJuizoAdmField As Integer

        Private nroIntMotCancJuizoAdmFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 places the session data first. This order is specific to this type;
        ''' juizoAdmissibilidadeED puts its own dadosSessao at Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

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
        ''' Holds the motive as a nested object, while nroIntMotCancJuizoAdm holds a separate
        ''' number. Nothing here keeps the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property motivoCancJuizoAdmED() As motivoCancJuizoAdmED
            Get
                Return Me.motivoCancJuizoAdmEDField
            End Get
            Set(ByVal value As motivoCancJuizoAdmED)
                Me.motivoCancJuizoAdmEDField = value
                Me.RaisePropertyChanged("motivoCancJuizoAdmED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntCancJuizoAdm() As Integer
            Get
                Return Me.nroIntCancJuizoAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCancJuizoAdmField = value
                Me.RaisePropertyChanged("nroIntCancJuizoAdm")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs the flag with
        ''' nroIntCancJuizoAdm only by the Specified name suffix, so renaming either property breaks
        ''' the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntCancJuizoAdmSpecified() As Boolean
            Get
                Return Me.nroIntCancJuizoAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCancJuizoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCancJuizoAdmSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Refers back to a juizoAdmissibilidadeED by number rather than by object. Serializing one
        ''' record therefore does not recurse into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntJuizoAdmissibilidade() As Integer
            Get
                Return Me.nroIntJuizoAdmissibilidadeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntJuizoAdmissibilidadeField = value
                Me.RaisePropertyChanged("nroIntJuizoAdmissibilidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntJuizoAdmissibilidadeSpecified() As Boolean
            Get
                Return Me.nroIntJuizoAdmissibilidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntJuizoAdmissibilidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntJuizoAdmissibilidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element Order 5 comes last. The Specified properties take no Order slot because they are
        ''' never written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property nroIntMotCancJuizoAdm() As Integer
            Get
                Return Me.nroIntMotCancJuizoAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntMotCancJuizoAdmField = value
                Me.RaisePropertyChanged("nroIntMotCancJuizoAdm")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotCancJuizoAdmSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJuizoAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Raises its own notification, separate from the value's, so a listener sees two
                ' events when a caller sets both.
                Me.nroIntMotCancJuizoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJuizoAdmSpecified")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Has no handler check of its own; RaiseEvent already skips the call when nothing is
        ''' subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
