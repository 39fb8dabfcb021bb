' Holds one fiscalizacaoED together with an array of encaminhamentoED items as a single
' XML-serializable record, in the namespace set by XmlTypeAttribute, and reports every property
' assignment through INotifyPropertyChanged. Each setter stores the value first and only then
' calls RaisePropertyChanged, so a handler that reads the property back sees the new value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class fiscEncerradaEncam
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written with Order 0 as a flat run of repeated encaminhamentos elements with no wrapping
        ''' array element; IsNullable lets a Nothing entry be written as an element marked xsi:nil.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED

        Private fiscalizacaoEDField As fiscalizacaoED

        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                Return Me.encaminhamentosField
            End Get
            Set
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fiscalizacaoED() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoEDField
            End Get
            Set
                Me.fiscalizacaoEDField = value
                Me.RaisePropertyChanged("fiscalizacaoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
