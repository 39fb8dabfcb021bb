' Four data classes carry their values to and from XML through XmlSerializer, and they notify
' listeners whenever a property is set. Each class has the same shape: private backing fields,
' public properties whose XmlElement Order fixes the element sequence, and a Protected
' RaisePropertyChanged helper that every setter calls after storing its value. Each Integer or
' SByte member is paired with a Boolean "Specified" property, which the serializer reads to decide
' whether that element is written. Callers must set both the value and its flag, because no setter
' updates the other. Members typed sessionED, expedienteED and itemFiscalizadoED are stored and
' passed through as given.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    ''' <summary>
    ''' XmlType places this type in the service's XML namespace, and DebuggerStepThrough makes the
    ''' debugger step over these accessors. Elements are read and written in the order dadosSessao,
    ''' expedienteED, nroIntExpediente, nroIntFiscalizExpediente, nroIntFiscalizacao, following
    ''' Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class fiscalizacaoExpedienteED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a reference member, so it needs no Specified flag. When it is Nothing,
        ''' XmlSerializer writes no element for it, because IsNullable is not set on its attribute.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private expedienteEDField As expedienteED
        
        Private nroIntExpedienteField As Integer
        
        ''' <summary>
        ''' This flag decides whether nroIntExpediente reaches the XML at all. XmlSerializer writes
        ''' the element only while the flag is True, and sets the flag to True itself when it reads
        ''' the element back.
        ''' </summary>
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizExpedienteField As Integer
        
        Private nroIntFiscalizExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes child elements without a namespace, while the type itself is
        ''' namespaced. Because any member here uses Order, every serialized member in the class
        ''' must have one, and they run 0 to 4 with no gaps.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property expedienteED() As expedienteED
            Get
                Return Me.expedienteEDField
            End Get
            Set
                Me.expedienteEDField = value
                Me.RaisePropertyChanged("expedienteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                ' Assigning a value leaves nroIntExpedienteSpecified untouched. For example,
                ' setting 42 while the flag stays False sends no nroIntExpediente element, so the
                ' receiver sees the Integer default of 0.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its
        ''' name suffix, so renaming either the value property or this one breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalizExpediente() As Integer
            Get
                Return Me.nroIntFiscalizExpedienteField
            End Get
            Set
                ' As with nroIntExpediente, a value set here is only emitted once
                ' nroIntFiscalizExpedienteSpecified is True.
                Me.nroIntFiscalizExpedienteField = value
                Me.RaisePropertyChanged("nroIntFiscalizExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' This value is sent only while nroIntFiscalizacaoSpecified is True, which the
                ' caller must set separately.
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Every property setter raises this event, including when the new value equals the old
        ''' one, so listeners get one notification per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. The property name is passed as a literal string and must match the
            ' property for bindings to refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class uses the same pattern as fiscalizacaoExpedienteED. Its elements follow Order 0 to
    ''' 6: arquivoPdfW, caminhoArquivo, dadosSessao, nomeArquivo, nroIntFiscPdf, nroIntFiscalizacao,
    ''' tpRelatorio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class fiscalizacaoPdfED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members are references, so Nothing simply omits the element and no Specified flag
        ''' is needed. An empty string still produces an empty element.
        ''' </summary>
        Private arquivoPdfWField As String
        
        Private caminhoArquivoField As String
        
        Private dadosSessaoField As sessionED
        
        Private nomeArquivoField As String
        
        Private nroIntFiscPdfField As Integer
        
        ''' <summary>
        ''' This flag pairs with nroIntFiscPdf. If it is False, the number is dropped on write even
        ''' when it is non-zero.
        ''' </summary>
        Private nroIntFiscPdfFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits tpRelatorio to the range -128 to 127. Assigning an Integer outside that
        ''' range throws OverflowException when the conversion is checked.
        ''' </summary>
        Private tpRelatorioField As SByte
        
        ''' <summary>
        ''' This flag pairs with tpRelatorio. If it is left False, tpRelatorio is not sent, and a
        ''' reader that finds no element keeps the default of 0 with the flag False.
        ''' </summary>
        Private tpRelatorioFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arquivoPdfW() As String
            Get
                Return Me.arquivoPdfWField
            End Get
            Set
                ' Only the reference to the string is stored, with no checks on length or content.
                Me.arquivoPdfWField = value
                Me.RaisePropertyChanged("arquivoPdfW")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscPdf() As Integer
            Get
                Return Me.nroIntFiscPdfField
            End Get
            Set
                ' Setting nroIntFiscPdf does not mark it for output. Set nroIntFiscPdfSpecified to
                ' True as well, or the element is skipped.
                Me.nroIntFiscPdfField = value
                Me.RaisePropertyChanged("nroIntFiscPdf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscPdfSpecified() As Boolean
            Get
                Return Me.nroIntFiscPdfFieldSpecified
            End Get
            Set
                Me.nroIntFiscPdfFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscPdfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpRelatorio() As SByte
            Get
                Return Me.tpRelatorioField
            End Get
            Set
                ' For example, assigning 3 with tpRelatorioSpecified still False serializes no
                ' tpRelatorio element. Setting the flag to True then writes the value 3 in
                ' position 6 of the sequence.
                Me.tpRelatorioField = value
                Me.RaisePropertyChanged("tpRelatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRelatorioSpecified() As Boolean
            Get
                Return Me.tpRelatorioFieldSpecified
            End Get
            Set
                Me.tpRelatorioFieldSpecified = value
                Me.RaisePropertyChanged("tpRelatorioSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class follows the same pattern, with an array member between dadosSessao and
    ''' nomeGrupoFiscalizado. Its Order runs 0 to 5: codServico, dadosSessao, itensFiscalizados,
    ''' nomeGrupoFiscalizado, nroIntFiscalizacao, nroIntGrupoFiscalizado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class grupoFiscalizadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codServicoField As Integer
        
        ''' <summary>
        ''' This flag pairs with codServico, which is the first element written whenever the flag is
        ''' True.
        ''' </summary>
        Private codServicoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The array is held by reference. Changing its elements in place raises no
        ''' PropertyChanged; only assigning a new array through the property does.
        ''' </summary>
        Private itensFiscalizadosField() As itemFiscalizadoED
        
        Private nomeGrupoFiscalizadoField As String
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codServico() As Integer
            Get
                Return Me.codServicoField
            End Get
            Set
                Me.codServicoField = value
                Me.RaisePropertyChanged("codServico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServicoSpecified() As Boolean
            Get
                Return Me.codServicoFieldSpecified
            End Get
            Set
                Me.codServicoFieldSpecified = value
                Me.RaisePropertyChanged("codServicoSpecified")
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
        ''' XmlElement on an array writes no wrapper element. Each item becomes its own sibling
        ''' element named itensFiscalizados, in array order. IsNullable True writes a Nothing entry
        ''' as an element marked xsi:nil, so position is kept, whereas a Nothing array writes no
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensFiscalizados", Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>  _
        Public Property itensFiscalizados() As itemFiscalizadoED()
            Get
                Return Me.itensFiscalizadosField
            End Get
            Set
                ' The setter keeps the caller's array instance, so later changes the caller makes
                ' to that array show up here.
                Me.itensFiscalizadosField = value
                Me.RaisePropertyChanged("itensFiscalizados")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' The value is sent only if nroIntFiscalizacaoSpecified is also True.
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                ' nroIntGrupoFiscalizado is written last, and only while
                ' nroIntGrupoFiscalizadoSpecified is True.
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the smallest class, with Order running 0 to 2 over dadosSessao, descricao and
    ''' nroIntMotDevolExpediente, and one Specified flag for the Integer member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class motivoDevolExpedienteED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' When descricao is Nothing, no element is written; an empty string still writes an empty
        ''' element.
        ''' </summary>
        Private descricaoField As String
        
        Private nroIntMotDevolExpedienteField As Integer
        
        ''' <summary>
        ''' This flag pairs with nroIntMotDevolExpediente. After reading XML that lacks the element,
        ''' the flag stays False and the number stays 0.
        ''' </summary>
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                ' As elsewhere, setting the number alone does not send it; the Specified flag must
                ' also be True.
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This has the same behavior as the other classes: one event per assignment, carrying
            ' the literal property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
