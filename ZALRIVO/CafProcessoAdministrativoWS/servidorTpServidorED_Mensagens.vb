' Defines the XML message bodies for the processoadministrativo web service namespace: for each
' operation a request class carries its input in arg0 (listaPorCredenciado also carries arg1), and
' a response class carries the result in a single return element. The servidorTpServidorED data
' type is defined here as well. XmlSerializer reads and writes each class through its public
' properties, taking element names from the property names, element order from Order, and writing
' child elements unqualified. Every setter stores the value and then raises PropertyChanged with
' the property's name; no setter checks the value or compares it with the old one.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS

    ''' <summary>
    ''' Response body of the inclui operation; its single return element holds the
    ''' processoAdministrativoED sent back, and stays Nothing until the serializer or a caller sets
    ''' it.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class incluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for return; only the property touches it inside the class, so every change
        ''' made through the class goes through RaisePropertyChanged.
        ''' </summary>
        Private returnField As processoAdministrativoED

        ''' <summary>
        ''' Order 0 makes this the first and only child element, and Unqualified writes it as a
        ''' plain return element with no namespace prefix. The brackets let the Visual Basic keyword
        ''' serve as the property name, and the serializer takes the element name from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As processoAdministrativoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads the
                ' property sees the new value.
                Me.returnField = value
                ' The string must match the property name exactly; if the property is renamed and
                ' this literal is not, listeners watching the new name never hear of changes.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first, so if another thread removes the last
            ' handler between the check and the call, the local still holds the handlers seen at
            ' the check and the call cannot hit Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the notification is skipped; Not binds
            ' looser than Is here, so this reads as handler IsNot Nothing.
            If (Not (handler) Is Nothing) Then
                ' The sender is this instance; a multicast delegate calls each subscriber in turn,
                ' and an exception thrown by one propagates out of the setter and the remaining
                ' subscribers are not called.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body of the inclui operation: the processoAdministrativoED to send goes in arg0, its
    ''' only element.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class inclui
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As processoAdministrativoED

        ''' <summary>
        ''' If arg0 is left as Nothing, XmlSerializer omits the element instead of writing an empty
        ''' or nil one, because no IsNullable setting is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised even when the new value is the same object as before, since the setter
                ' does no comparison.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body of cancelaProcessoAdministrativo; it returns a processoAdministrativoED, while
    ''' the matching request sends a cancelamentoProcAdmED, so input and output types differ for
    ''' this operation.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")>
    Public Class cancelaProcessoAdministrativoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As processoAdministrativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body whose arg0 is a cancelamentoProcAdmED, unlike the inclui,
    ''' alteraProcessoAdministrativo and encerraProcessoAdministrativo requests, which send a
    ''' processoAdministrativoED.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>
    Public Class cancelaProcessoAdministrativo
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As cancelamentoProcAdmED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As cancelamentoProcAdmED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Like the other request classes, the notification name is arg0, matching the XML
                ' element name.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body with two inputs: arg0 carries the credenciadoCafED and arg1 the
    ''' propriedadesLista, written in that order.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>
    Public Class listaPorCredenciado
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As credenciadoCafED

        Private arg1Field As propriedadesLista

        ''' <summary>
        ''' Order 0 puts arg0 before arg1; a peer that reads the sequence strictly expects this
        ''' position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As credenciadoCafED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after arg0. Once Order is set on any element member, XmlSerializer
        ''' requires it on all of them, so an added property here needs its own distinct Order
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Each property raises with its own name, so a listener can tell an arg1 change
                ' from an arg0 change.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body for alteraProcessoAdministrativo, with the same shape as the other responses:
    ''' one return element of type processoAdministrativoED.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>
    Public Class alteraProcessoAdministrativoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As processoAdministrativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name is return without brackets; the brackets are needed only in Visual
                ' Basic source.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body for alteraProcessoAdministrativo; arg0 carries a processoAdministrativoED, the
    ''' same type the response returns.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class alteraProcessoAdministrativo
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body for encerraProcessoAdministrativo, returning a processoAdministrativoED in its
    ''' single return element.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")>
    Public Class encerraProcessoAdministrativoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As processoAdministrativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request body for encerraProcessoAdministrativo; arg0 carries the processoAdministrativoED,
    ''' with the same element layout as the inclui and alteraProcessoAdministrativo requests.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")>
    Public Class encerraProcessoAdministrativo
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response body of consultaSimples, holding the returned processoAdministrativoED in return.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As processoAdministrativoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As processoAdministrativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Data type with four value-type members, each paired with a Specified flag, plus dadosSessao,
    ''' a reference that needs no flag because Nothing already means absent; the members are written
    ''' in Order 0 to 4.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class servidorTpServidorED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short, so only -32768 to 32767 can be held; an incoming document with a value outside
        ''' that range fails deserialization.
        ''' </summary>
        Private codGddTipoServidorField As Short

        ''' <summary>
        ''' Defaults to False, so a new instance omits codGddTipoServidor from the XML even after
        ''' the value is set; a caller must set both.
        ''' </summary>
        Private codGddTipoServidorFieldSpecified As Boolean

        ''' <summary>
        ''' Reference field; when Nothing, the dadosSessao element is left out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Integer defaults to 0, so a received 0 can only be told from an absent element through
        ''' nroIntServidorSpecified.
        ''' </summary>
        Private nroIntServidorField As Integer

        Private nroIntServidorFieldSpecified As Boolean

        Private nroIntServidorTpServidorField As Integer

        Private nroIntServidorTpServidorFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds -128 to 127; for example, a tpSituacao of 200 in an incoming document is out
        ''' of range and fails deserialization.
        ''' </summary>
        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 puts codGddTipoServidor first, followed by dadosSessao, nroIntServidor,
        ''' nroIntServidorTpServidor and tpSituacao at orders 1 to 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property codGddTipoServidor() As Short
            Get
                Return Me.codGddTipoServidorField
            End Get
            Set
                ' Assigning the value does not set codGddTipoServidorSpecified; for example,
                ' setting 5 while the flag is False still writes no element.
                Me.codGddTipoServidorField = value
                Me.RaisePropertyChanged("codGddTipoServidor")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer finds it by the member name plus
        ''' Specified, checks it when writing, and sets it to True when reading a document that
        ''' contains the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codGddTipoServidorSpecified() As Boolean
            Get
                Return Me.codGddTipoServidorFieldSpecified
            End Get
            Set
                Me.codGddTipoServidorFieldSpecified = value
                ' The flag raises its own notification, separate from the value's, so setting both
                ' fires two events.
                Me.RaisePropertyChanged("codGddTipoServidorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2; serialized only while nroIntServidorSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property nroIntServidor() As Integer
            Get
                Return Me.nroIntServidorField
            End Get
            Set
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, False means the element was absent and nroIntServidor kept its
        ''' default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntServidorSpecified() As Boolean
            Get
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3; as with nroIntServidor, the value alone cannot show whether the element was
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property nroIntServidorTpServidor() As Integer
            Get
                Return Me.nroIntServidorTpServidorField
            End Get
            Set
                Me.nroIntServidorTpServidorField = value
                Me.RaisePropertyChanged("nroIntServidorTpServidor")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True alongside nroIntServidorTpServidor for the value to appear in the
        ''' message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntServidorTpServidorSpecified() As Boolean
            Get
                Return Me.nroIntServidorTpServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorTpServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorTpServidorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4, the last element; serialized only while tpSituacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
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
        ''' For example, tpSituacao = 0 with this flag False sends nothing, while the same value
        ''' with the flag True sends an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' Raised by every setter in this class, including the four Specified flags, so listeners
        ''' see flag changes as well as value changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field once, so the null check and the call below use the same
            ' delegate.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
