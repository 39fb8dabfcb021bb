Option Strict On
Option Explicit On

Namespace ProfissionalWS

''' <summary>
''' Wraps one credenciadoED as the single child element arg0, so XmlSerializer writes it as an
''' unqualified element under a type bound to the namespace given here; the class carries no other
''' data.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.example/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class listaPenalidadesCredenciado
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As credenciadoED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As credenciadoED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' The event fires on every assignment, even when the value is unchanged.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when nothing is subscribed, so unlike a direct delegate call it
        ' needs no Nothing check; listeners run synchronously before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
