' Defines two data classes that XmlSerializer turns to and from XML: an encaminhamentoED can hold
' a nested obsEncaminhamentoED, and each of them holds a sessionED. Each public data property is
' read and written as an unqualified child element, in the sequence set by its Order value. The
' boolean ...Specified companions are hidden from XML and decide whether each value-type element
' is written at all. Every setter stores the value and then raises PropertyChanged with the
' property's name, so listeners see changes to data values and to Specified flags alike.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    ''' <summary>
    ''' Order values 0 to 6 fix the element sequence as codGddTipoEncaminhamento, dadosSessao,
    ''' nroIntEncaminhamento, nroIntFiscalizacao, nroIntObsEncaminhamento, obsEncaminhamentoED,
    ''' tpSituacao. XmlSerializer refuses a type where some serialized members have Order and others
    ''' do not, so any added element property needs its own Order value. Specified properties are
    ''' exempt because they are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class encaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds values from -32768 to 32767, and is written only when
        ''' codGddTipoEncaminhamentoFieldSpecified is True.
        ''' </summary>
        Private codGddTipoEncaminhamentoField As Short
        
        ''' <summary>
        ''' Starts False, so a new object omits the codGddTipoEncaminhamento element until a caller
        ''' sets the flag. When XmlSerializer reads the element it sets this flag to True; if the
        ''' element is absent, the value stays 0 and the flag stays False.
        ''' </summary>
        Private codGddTipoEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type fields such as this one have no Specified flag. XmlSerializer leaves the
        ''' element out when the reference is Nothing, and creates the object when the element is
        ''' present.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntEncaminhamentoField As Integer
        
        Private nroIntEncaminhamentoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        Private obsEncaminhamentoEDField As obsEncaminhamentoED
        
        ''' <summary>
        ''' An SByte holds -128 through 127, so incoming XML with a number outside that range makes
        ''' deserialization fail instead of wrapping.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoEncaminhamento() As Short
            Get
                Return Me.codGddTipoEncaminhamentoField
            End Get
            Set
                ' Assigning the value does not touch codGddTipoEncaminhamentoSpecified. For
                ' example, setting 5 while the flag stays False still sends no element, so callers
                ' set both.
                Me.codGddTipoEncaminhamentoField = value
                ' This string must match the property name exactly, because listeners match on it.
                ' If the property is renamed and this string is not, listeners wait for a name
                ' that never arrives.
                Me.RaisePropertyChanged("codGddTipoEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoEncaminhamentoSpecified() As Boolean
            Get
                Return Me.codGddTipoEncaminhamentoFieldSpecified
            End Get
            Set
                ' Flag changes raise their own notification under the Specified name. A listener
                ' watching only codGddTipoEncaminhamento is not told when the value starts or
                ' stops being sent.
                Me.codGddTipoEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEncaminhamento() As Integer
            Get
                Return Me.nroIntEncaminhamentoField
            End Get
            Set
                Me.nroIntEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' Setters do not compare the old and new values, so assigning the same number
                ' again still raises PropertyChanged.
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obsEncaminhamentoED() As obsEncaminhamentoED
            Get
                Return Me.obsEncaminhamentoEDField
            End Get
            Set
                ' The nested object is stored by reference. Later changes to its own properties
                ' raise events on that object, not on this one.
                Me.obsEncaminhamentoEDField = value
                Me.RaisePropertyChanged("obsEncaminhamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Listeners attach here. When no handler is attached, RaiseEvent does nothing, so unbound
        ''' objects simply skip notification.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called from every setter, including during deserialization, because XmlSerializer
        ''' assigns values through the public setters. Being Protected, it also lets subclasses
        ''' report their own changes through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class obsEncaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first element (Order 0) of this type, ahead of descricao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A String needs no Specified flag. When it is Nothing the element is omitted, and a
        ''' present element is read back as its text content.
        ''' </summary>
        Private descricaoField As String
        
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other Integer fields, seqAtu is sent only when seqAtuSpecified is True. A 0
        ''' meant as a real value therefore needs the flag set, or the receiver cannot tell it from
        ''' a missing one.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' This tpSituacao is a separate field from the one in encaminhamentoED, and
                ' setting one never changes the other.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Each class declares its own event and raise helper. A handler attached to an
        ''' encaminhamentoED hears nothing from the obsEncaminhamentoED it holds, so that handler
        ''' must be attached to the nested object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so a single handler attached to several instances can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
