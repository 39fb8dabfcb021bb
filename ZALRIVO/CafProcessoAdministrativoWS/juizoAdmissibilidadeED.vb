' Defines juizoAdmissibilidadeED as an XmlSerializer type with change notification. It links a
' processoAdministrativoED, a servidorED, a list of credenJuizoAdmED and an optional
' cancelamentoJuizoAdmED. Fourteen properties are written as elements in fixed Order 0 to 13. Each
' of the nine value-typed members (Integer, Short, Long, Date) has an XmlIgnore'd Specified flag
' that must be True for its element to be written, and the serializer sets that flag True when it
' reads the element. Reference members are simply omitted when they are Nothing. Every setter
' stores the value and then raises PropertyChanged with the property's own name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS

    <Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")> _
    Public Class juizoAdmissibilidadeED
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Stays 0 until assigned. Whether it is sent depends only on anoRpFieldSpecified.
        ''' </summary>
        Private anoRpField As Integer

        Private anoRpFieldSpecified As Boolean

        ''' <summary>
        ''' The nested cancellation record points back here only through its
        ''' nroIntJuizoAdmissibilidade number, so these two types do not form an object cycle.
        ''' </summary>
        Private cancelamentoJuizoAdmEDField As cancelamentoJuizoAdmED

        ''' <summary>
        ''' A Short, so an incoming value outside -32768 to 32767 cannot be read into this field.
        ''' </summary>
        Private codGddTipoConclusaoField As Short

        Private codGddTipoConclusaoFieldSpecified As Boolean

        Private codGddTipoProtocoloField As Short

        Private codGddTipoProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' Backing array for the credenciados elements. It stays Nothing until it is assigned or
        ''' read.
        ''' </summary>
        Private credenciadosField() As credenJuizoAdmED

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date defaults to Date.MinValue. Without dthConclusaoFieldSpecified, that default would
        ''' be indistinguishable from a real date.
        ''' </summary>
        Private dthConclusaoField As Date

        Private dthConclusaoFieldSpecified As Boolean

        Private dthRecebimentoField As Date

        Private dthRecebimentoFieldSpecified As Boolean

        Private nroIntJuizoAdmissibilidadeField As Integer

        Private nroIntJuizoAdmissibilidadeFieldSpecified As Boolean

        Private nroIntServidorField As Integer

        Private nroIntServidorFieldSpecified As Boolean

        ''' <summary>
        ''' The only Long member. It is wider than the Integer numbers beside it.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        Private nroRpField As Integer

        Private nroRpFieldSpecified As Boolean

        Private processoAdministrativoEDField As processoAdministrativoED

        Private servidorEDField As servidorED

        ''' <summary>
        ''' Order:=0 makes anoRp the first element, and the indexes rise through the members to
        ''' servidorED at 13.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property anoRp() As Integer
            Get
                Return Me.anoRpField
            End Get
            Set(ByVal value As Integer)
                Me.anoRpField = value
                Me.RaisePropertyChanged("anoRp")
            End Set
        End Property

        ''' <summary>
        ''' Example: anoRp = 2020 with this flag False omits anoRp entirely. Setting the flag True
        ''' writes it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoRpSpecified() As Boolean
            Get
                Return Me.anoRpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoRpFieldSpecified = value
                Me.RaisePropertyChanged("anoRpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Omitted from the XML when Nothing. It has no Specified flag because a reference already
        ''' has Nothing to mean absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property cancelamentoJuizoAdmED() As cancelamentoJuizoAdmED
            Get
                Return Me.cancelamentoJuizoAdmEDField
            End Get
            Set(ByVal value As cancelamentoJuizoAdmED)
                Me.cancelamentoJuizoAdmEDField = value
                Me.RaisePropertyChanged("cancelamentoJuizoAdmED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codGddTipoConclusao() As Short
            Get
                Return Me.codGddTipoConclusaoField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoConclusaoField = value
                Me.RaisePropertyChanged("codGddTipoConclusao")
            End Set
        End Property

        ''' <summary>
        ''' Must be set together with codGddTipoConclusao. The setter of the value never touches
        ''' this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoConclusaoSpecified() As Boolean
            Get
                Return Me.codGddTipoConclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoConclusaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoConclusaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        ''' <summary>
        ''' Set True by the serializer only when a codGddTipoProtocolo element was present in the
        ''' input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Flattened like listaResponse: each array item becomes its own credenciados element with
        ''' no container. IsNullable:=True applies to the items, so a Nothing entry is written as an
        ''' empty element marked xsi:nil rather than dropped. A Nothing array writes no elements at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("credenciados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)> _
        Public Property credenciados() As credenJuizoAdmED()
            Get
                Return Me.credenciadosField
            End Get
            Set(ByVal value As credenJuizoAdmED())
                Me.credenciadosField = value
                Me.RaisePropertyChanged("credenciados")
            End Set
        End Property

        ''' <summary>
        ''' Carries its own session data. Any dadosSessao inside the nested processoAdministrativoED
        ''' or cancelamentoJuizoAdmED is independent and is not synchronised with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:dateTime value, and only when dthConclusaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthConclusao() As Date
            Get
                Return Me.dthConclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthConclusaoField = value
                Me.RaisePropertyChanged("dthConclusao")
            End Set
        End Property

        ''' <summary>
        ''' Reading a record without a dthConclusao element leaves this flag False and the date at
        ''' Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthConclusaoSpecified() As Boolean
            Get
                Return Me.dthConclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthConclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same dateTime and Specified rules as dthConclusao, at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dthRecebimento() As Date
            Get
                Return Me.dthRecebimentoField
            End Get
            Set(ByVal value As Date)
                Me.dthRecebimentoField = value
                Me.RaisePropertyChanged("dthRecebimento")
            End Set
        End Property

        ''' <summary>
        ''' Callers should check this flag before trusting dthRecebimento after deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthRecebimentoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthRecebimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same number that cancelamentoJuizoAdmED stores to refer back to this record. Nothing
        ''' here keeps the two in agreement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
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
        ''' Kept alongside the servidorED object at Order 13. The two are assigned separately and
        ''' are not checked against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntServidor() As Integer
            Get
                Return Me.nroIntServidorField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntServidorSpecified() As Boolean
            Get
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written only while nroProtocoloSpecified is True, like the other value-typed members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set(ByVal value As Long)
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Has the same Specified rule as anoRp, and the two are set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroRp() As Integer
            Get
                Return Me.nroRpField
            End Get
            Set(ByVal value As Integer)
                Me.nroRpField = value
                Me.RaisePropertyChanged("nroRp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroRpSpecified() As Boolean
            Get
                Return Me.nroRpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroRpFieldSpecified = value
                Me.RaisePropertyChanged("nroRpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same type that the request and response envelopes carry as arg0 or return, nested
        ''' here as element 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property processoAdministrativoED() As processoAdministrativoED
            Get
                Return Me.processoAdministrativoEDField
            End Get
            Set(ByVal value As processoAdministrativoED)
                Me.processoAdministrativoEDField = value
                Me.RaisePropertyChanged("processoAdministrativoED")
            End Set
        End Property

        ''' <summary>
        ''' The last element (Order 13). Nothing omits it from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property servidorED() As servidorED
            Get
                Return Me.servidorEDField
            End Get
            Set(ByVal value As servidorED)
                Me.servidorEDField = value
                Me.RaisePropertyChanged("servidorED")
            End Set
        End Property

        ''' <summary>
        ''' Shared by every setter in this class. One handler receives changes to all twenty-three
        ''' properties, told apart only by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Builds new event arguments on each call and does not compare the old and new values, so
        ''' repeated equal assignments each notify.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
