' Defines the XML-serializable types exchanged with a reporting web service: a class whose arg0
' carries a relatorioED, a class whose return carries a relatorioED, and four report record types.
' Every class keeps each value in a private field behind a property whose setter stores the value
' and then raises PropertyChanged with that property's name, so listeners see each assignment.
' XmlSerializer reads and writes these properties in the sequence fixed by their Order attributes.
' For value-typed members it checks a paired Specified flag, which is itself left out of the XML,
' to decide whether the element is present. Option Strict Off permits late binding and implicit
' narrowing conversions in these classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRelatorioResumoGeralED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for arg0, the only serialized member of this class. It starts as Nothing,
        ''' and while it stays Nothing XmlSerializer writes no arg0 element, because the element is
        ''' not declared nullable.
        ''' </summary>
        Private arg0Field As relatorioED
        
        ''' <summary>
        ''' Order 0 puts arg0 first among the child elements. Unqualified form writes the child
        ''' element without the type's namespace, so a reader must expect an unprefixed arg0. Once
        ''' any member uses Order, XmlSerializer requires every serialized member of the class to
        ''' have one, so a property added here needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As relatorioED
            Get
                ' Returns the stored reference itself. Changes made through it to the
                ' relatorioED's own members do not pass through this setter and raise no
                ' PropertyChanged here.
                Return Me.arg0Field
            End Get
            Set
                ' The value is assigned before the notification, so handlers that read arg0 inside
                ' PropertyChanged already see the new value.
                Me.arg0Field = value
                ' Raised on every assignment, even one that stores the same reference again,
                ' because the setter never compares the old and new values.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent. RaisePropertyChanged reads that field directly instead of using
        ''' RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The single notification path for every setter in this class. It is Protected, so a
        ''' derived class or another partial part can raise it for members of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed between the Nothing
            ' test and the call cannot leave the call on Nothing. The local keeps the invocation
            ' list as it was when read.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as the sender and the property name exactly as the setter spelled it.
                ' Listeners match that name as plain text, so a renamed property needs its string
                ' updated as well.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRelatorioProcFisicosExaminadosEDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the return element. While it is Nothing no return element is written,
        ''' and after deserialization it stays Nothing if the message had no such element.
        ''' </summary>
        Private returnField As relatorioED
        
        ''' <summary>
        ''' Order 0 and Unqualified work as for arg0. The brackets let the keyword Return serve as
        ''' the property name, and XmlSerializer uses the bare name return for the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As relatorioED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event carries "return" without brackets, which matches the element name
                ' rather than the escaped identifier.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in getRelatorioResumoGeralED, and each instance
        ''' keeps its own subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same copy-then-test pattern as the other classes, so a handler list that
            ' becomes Nothing between the test and the call does no harm.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread, and the setter does not
                ' return until all of them have finished.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class relatorioResumoGeralED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short holds only -32768 through 32767, so a region code read from XML must fit that
        ''' range or deserialization fails instead of wrapping.
        ''' </summary>
        Private codRegionalField As Short
        
        ''' <summary>
        ''' XmlSerializer writes codRegional only when this flag is True, and on reading it sets the
        ''' flag True only when the element was present. For example, setting codRegional = 7 while
        ''' codRegionalSpecified stays False sends no codRegional element at all, so callers must
        ''' set both.
        ''' </summary>
        Private codRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' This reference member has no Specified flag. Whether it appears in the XML depends only
        ''' on whether it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' emAndamento defaults to 0, and 0 is also a real count. Only emAndamentoSpecified tells a
        ''' received zero apart from an absent element.
        ''' </summary>
        Private emAndamentoField As Integer
        
        Private emAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' fiscalizados works like emAndamento, because the Integer alone cannot show absence.
        ''' </summary>
        Private fiscalizadosField As Integer
        
        Private fiscalizadosFieldSpecified As Boolean
        
        ''' <summary>
        ''' This String has no flag. Nothing leaves the element out, while an empty string writes an
        ''' empty element.
        ''' </summary>
        Private municipioSedeRegionalField As String
        
        Private porFiscalizarField As Integer
        
        Private porFiscalizarFieldSpecified As Boolean
        
        ''' <summary>
        ''' total is stored on its own. Nothing in this class computes it from the other counts or
        ''' checks it against them.
        ''' </summary>
        Private totalField As Integer
        
        Private totalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 through 6 fix the element sequence codRegional, dadosSessao, emAndamento,
        ''' fiscalizados, municipioSedeRegional, porFiscalizar, total. Changing these values changes
        ''' the XML the other side must accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codRegional() As Short
            Get
                ' Returns the stored value whether or not codRegionalSpecified is True. A reader
                ' must check the flag to know whether a 0 came from the message or is just the
                ' default.
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                ' Setting codRegional leaves codRegionalSpecified unchanged, and each of the two
                ' properties raises its own notification.
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with its value by
        ''' the name codRegional plus Specified, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Order 2 places emAndamento after dadosSessao. The element is emitted only when
        ''' emAndamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emAndamento() As Integer
            Get
                Return Me.emAndamentoField
            End Get
            Set
                Me.emAndamentoField = value
                Me.RaisePropertyChanged("emAndamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with emAndamento by name, in the same way codRegionalSpecified pairs with
        ''' codRegional.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emAndamentoSpecified() As Boolean
            Get
                Return Me.emAndamentoFieldSpecified
            End Get
            Set
                Me.emAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("emAndamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places fiscalizados before municipioSedeRegional.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fiscalizados() As Integer
            Get
                Return Me.fiscalizadosField
            End Get
            Set
                Me.fiscalizadosField = value
                Me.RaisePropertyChanged("fiscalizados")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set True, a fiscalizados value of any size is left out of the written
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fiscalizadosSpecified() As Boolean
            Get
                Return Me.fiscalizadosFieldSpecified
            End Get
            Set
                Me.fiscalizadosFieldSpecified = value
                Me.RaisePropertyChanged("fiscalizadosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places the one String count-free element between the counts, so the sequence is
        ''' not grouped by type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property municipioSedeRegional() As String
            Get
                Return Me.municipioSedeRegionalField
            End Get
            Set
                Me.municipioSedeRegionalField = value
                Me.RaisePropertyChanged("municipioSedeRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places porFiscalizar after municipioSedeRegional, and its flag
        ''' porFiscalizarSpecified controls whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property porFiscalizar() As Integer
            Get
                Return Me.porFiscalizarField
            End Get
            Set
                Me.porFiscalizarField = value
                Me.RaisePropertyChanged("porFiscalizar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property porFiscalizarSpecified() As Boolean
            Get
                Return Me.porFiscalizarFieldSpecified
            End Get
            Set
                Me.porFiscalizarFieldSpecified = value
                Me.RaisePropertyChanged("porFiscalizarSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' total is the last element, at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, this becomes True only when a total element arrived. A message without it
        ''' leaves total at 0 and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
                Me.RaisePropertyChanged("totalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event belongs to relatorioResumoGeralED alone, and changes here do not notify
        ''' subscribers of the other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against a handler list that becomes Nothing between the test
            ' and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class relatorioProcFisicosNaoLocalizadosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other String members of this class, it has no Specified flag and is written
        ''' whenever it is not Nothing.
        ''' </summary>
        Private credenciadoField As String
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date never assigned holds DateTime.MinValue. With dtEncerramentoSpecified False that
        ''' placeholder is not written.
        ''' </summary>
        Private dtEncerramentoField As Date
        
        ''' <summary>
        ''' This is the only presence flag in the class, because the Date is its only value-typed
        ''' member.
        ''' </summary>
        Private dtEncerramentoFieldSpecified As Boolean
        
        Private fiscalizacaoField As String
        
        Private processoField As String
        
        Private tpCredenciadoField As String
        
        ''' <summary>
        ''' Order 0 makes credenciado the first child element of this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property credenciado() As String
            Get
                Return Me.credenciadoField
            End Get
            Set
                Me.credenciadoField = value
                Me.RaisePropertyChanged("credenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' XmlSerializer writes a Date as an xs:dateTime text value, and it reads the text back
        ''' into this property only when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtEncerramento() As Date
            Get
                Return Me.dtEncerramentoField
            End Get
            Set
                Me.dtEncerramentoField = value
                ' Assigning a date does not set dtEncerramentoSpecified. Without that flag the
                ' date is still not written.
                Me.RaisePropertyChanged("dtEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML, and found by XmlSerializer through the name dtEncerramento plus
        ''' Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEncerramentoSpecified() As Boolean
            Get
                Return Me.dtEncerramentoFieldSpecified
            End Get
            Set
                Me.dtEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dtEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fiscalizacao() As String
            Get
                Return Me.fiscalizacaoField
            End Get
            Set
                Me.fiscalizacaoField = value
                Me.RaisePropertyChanged("fiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property processo() As String
            Get
                Return Me.processoField
            End Get
            Set
                Me.processoField = value
                Me.RaisePropertyChanged("processo")
            End Set
        End Property
        
        ''' <summary>
        ''' tpCredenciado ends the sequence at Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpCredenciado() As String
            Get
                Return Me.tpCredenciadoField
            End Get
            Set
                Me.tpCredenciadoField = value
                Me.RaisePropertyChanged("tpCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers here hear about all seven settable properties, including the flag.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the compiler-declared PropertyChangedEvent field into a local before testing
            ' it for Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class relatorioProcFisicosExaminadosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference member without a flag, serialized first at Order 0 when it is not Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A count with a paired flag. A 0 here is indistinguishable from an absent element without
        ''' qtdeProcLocalizadosSpecified.
        ''' </summary>
        Private qtdeProcLocalizadosField As Integer
        
        Private qtdeProcLocalizadosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of qtdeProcLocalizados. Nothing in this class keeps the two counts
        ''' related.
        ''' </summary>
        Private qtdeProcNaoLocalizadosField As Integer
        
        Private qtdeProcNaoLocalizadosFieldSpecified As Boolean
        
        Private tpCredenciadoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Order 1 places the located count directly after dadosSessao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdeProcLocalizados() As Integer
            Get
                Return Me.qtdeProcLocalizadosField
            End Get
            Set
                Me.qtdeProcLocalizadosField = value
                Me.RaisePropertyChanged("qtdeProcLocalizados")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for qtdeProcLocalizados to appear in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeProcLocalizadosSpecified() As Boolean
            Get
                Return Me.qtdeProcLocalizadosFieldSpecified
            End Get
            Set
                Me.qtdeProcLocalizadosFieldSpecified = value
                Me.RaisePropertyChanged("qtdeProcLocalizadosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places the not-located count after the located one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdeProcNaoLocalizados() As Integer
            Get
                Return Me.qtdeProcNaoLocalizadosField
            End Get
            Set
                Me.qtdeProcNaoLocalizadosField = value
                Me.RaisePropertyChanged("qtdeProcNaoLocalizados")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True on reading only when qtdeProcNaoLocalizados was present in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeProcNaoLocalizadosSpecified() As Boolean
            Get
                Return Me.qtdeProcNaoLocalizadosFieldSpecified
            End Get
            Set
                Me.qtdeProcNaoLocalizadosFieldSpecified = value
                Me.RaisePropertyChanged("qtdeProcNaoLocalizadosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpCredenciado closes the sequence at Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpCredenciado() As String
            Get
                Return Me.tpCredenciadoField
            End Get
            Set
                Me.tpCredenciadoField = value
                Me.RaisePropertyChanged("tpCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter above raises this event, including the two flag setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as the sender, so one handler can tell which record instance changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://relatorio.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class relatorioPorItemCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This Integer is paired with anoCodFiscSpecified and defaults to 0 when never set or
        ''' received.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        Private anoCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String members of this record have no flags. For each of them, Nothing means the
        ''' element is absent.
        ''' </summary>
        Private codigoField As String
        
        Private credenciadoField As String
        
        Private dadosSessaoField As sessionED
        
        Private descricaoCriterioField As String
        
        Private descricaoDestinoField As String
        
        Private descricaoGrupoField As String
        
        Private descricaoItemField As String
        
        ''' <summary>
        ''' The second Integer of this record, paired with seqCodFiscSpecified in the same way.
        ''' </summary>
        Private seqCodFiscField As Integer
        
        Private seqCodFiscFieldSpecified As Boolean
        
        Private tipoDestinoField As String
        
        Private tipoFiscalizacaoField As String
        
        ''' <summary>
        ''' Orders 0 through 10 cover the eleven serialized members. anoCodFisc comes first, and
        ''' seqCodFisc is separated from it by seven String and reference elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                Me.anoCodFiscField = value
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        ''' <summary>
        ''' Unless this is True, anoCodFisc is not written, whatever its value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property credenciado() As String
            Get
                Return Me.credenciadoField
            End Get
            Set
                Me.credenciadoField = value
                Me.RaisePropertyChanged("credenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao sits at Order 3 here but at Order 1 or 0 in the other records, so each type
        ''' has its own element position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricaoDestino() As String
            Get
                Return Me.descricaoDestinoField
            End Get
            Set
                Me.descricaoDestinoField = value
                Me.RaisePropertyChanged("descricaoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricaoGrupo() As String
            Get
                Return Me.descricaoGrupoField
            End Get
            Set
                Me.descricaoGrupoField = value
                Me.RaisePropertyChanged("descricaoGrupo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricaoItem() As String
            Get
                Return Me.descricaoItemField
            End Get
            Set
                Me.descricaoItemField = value
                Me.RaisePropertyChanged("descricaoItem")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 places seqCodFisc after descricaoItem and before tipoDestino.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                Me.seqCodFiscField = value
                Me.RaisePropertyChanged("seqCodFisc")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, this becomes True only when a seqCodFisc element was present, which
        ''' separates a real 0 from absence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodFiscSpecified() As Boolean
            Get
                Return Me.seqCodFiscFieldSpecified
            End Get
            Set
                Me.seqCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoDestino() As String
            Get
                Return Me.tipoDestinoField
            End Get
            Set
                Me.tipoDestinoField = value
                Me.RaisePropertyChanged("tipoDestino")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoFiscalizacao is the last element, at Order 10. A new member would need Order 11 or a
        ''' renumbering of the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoFiscalizacao() As String
            Get
                Return Me.tipoFiscalizacaoField
            End Get
            Set
                Me.tipoFiscalizacaoField = value
                Me.RaisePropertyChanged("tipoFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is raised by all thirteen property setters of this record.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run in subscription order, and an exception thrown by one stops the
                ' rest and comes back out of the setter that raised it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
