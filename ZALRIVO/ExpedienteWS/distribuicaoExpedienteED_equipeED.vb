' Defines three XML-serializable data classes exchanged with the expediente web service. A
' distribution record (distribuicaoExpedienteED) nests a team (equipeED), and the team carries an
' array of member entries (equipeFiscalED), each of which nests a fiscalED. Every property is a
' plain get/set over a private backing field, and every setter raises PropertyChanged with the
' property's own name, so bound views refresh on each assignment. Each Date, Integer or SByte
' member is paired with an XmlIgnore'd ...Specified Boolean. XmlSerializer reads that flag to
' decide whether to write the element and sets it when it reads one, so callers must set both the
' value and its flag for the value to be sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' Carries one distribution record to and from the service. The Order values on its serialized
    ''' members run from 0 to 17 and fix the sequence in which XmlSerializer writes them. Once any
    ''' member uses Order, XmlSerializer requires it on every serialized member, so a new property
    ''' needs its own Order value or the type is rejected when the serializer is built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.procergs.com/")>  _
    Public Class distribuicaoExpedienteED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session data sent with the record. It is a reference type, so it has no Specified flag:
        ''' Nothing means no dadosSessao element is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until assigned. That default is only put into the XML if
        ''' dthCancelamentoFieldSpecified is True.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        ''' <summary>
        ''' Presence flag for dthCancelamento. After deserialization, False means the incoming XML
        ''' had no dthCancelamento element, which the date value alone can't show, since an absent
        ''' date and MinValue look the same.
        ''' </summary>
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthDevolucaoField As Date
        
        Private dthDevolucaoFieldSpecified As Boolean
        
        Private dthDistribuicaoField As Date
        
        Private dthDistribuicaoFieldSpecified As Boolean
        
        Private dthRecebimentoDistribuicaoField As Date
        
        Private dthRecebimentoDistribuicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested team object. Nothing in this class keeps it consistent with nroIntEquipeField, so
        ''' the object and the number can disagree if a caller sets only one of them.
        ''' </summary>
        Private equipeEDField As equipeED
        
        ''' <summary>
        ''' An Integer defaults to 0, so 0 may mean either "never set" or "sent as 0"; only
        ''' exibeMsgFieldSpecified tells these apart.
        ''' </summary>
        Private exibeMsgField As Integer
        
        Private exibeMsgFieldSpecified As Boolean
        
        Private expedienteAuxField As expedienteED
        
        Private indCorrecaoField As String
        
        ''' <summary>
        ''' Nested return-reason object, kept alongside nroIntMotDevolExpedienteField with no code
        ''' linking the two.
        ''' </summary>
        Private motivoDevolExpedienteEDField As motivoDevolExpedienteED
        
        Private nroIntDistribuicaoExpField As Integer
        
        Private nroIntDistribuicaoExpFieldSpecified As Boolean
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotDevolExpedienteField As Integer
        
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' periodoDistribuicaoFinalField and periodoDistribuicaoInicialField are stored
        ''' independently; nothing here checks that the initial date precedes the final one.
        ''' </summary>
        Private periodoDistribuicaoFinalField As Date
        
        Private periodoDistribuicaoFinalFieldSpecified As Boolean
        
        Private periodoDistribuicaoInicialField As Date
        
        Private periodoDistribuicaoInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first child element written. Unqualified means the child elements
        ''' carry no namespace, even though the type itself is bound to the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference, so changing members of the returned sessionED
                ' doesn't raise this object's PropertyChanged; only assigning a new value through
                ' the setter does.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does no comparison first.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing string is left out of the XML rather than written as an empty element, while
        ''' an empty string is written as an empty element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Assigning this date does not touch dthCancelamentoSpecified. For example, setting it and
        ''' leaving the flag False produces XML with no dthCancelamento element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer still recognizes it by the
        ''' ...Specified naming pattern as the presence switch for dthCancelamento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                ' Raises its own notification under the flag's name, separate from the one raised
                ' when the date changes.
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places the return date right after the cancellation date. Like every Date here,
        ''' it is sent only when its paired flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDevolucao() As Date
            Get
                Return Me.dthDevolucaoField
            End Get
            Set
                Me.dthDevolucaoField = value
                Me.RaisePropertyChanged("dthDevolucao")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer when an incoming dthDevolucao element is read. Callers
        ''' building a request must set it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolucaoSpecified() As Boolean
            Get
                Return Me.dthDevolucaoFieldSpecified
            End Get
            Set
                Me.dthDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolucaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Distribution date. Without dthDistribuicaoSpecified set to True, a caller's assigned
        ''' date stays local and is never serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthDistribuicao() As Date
            Get
                Return Me.dthDistribuicaoField
            End Get
            Set
                Me.dthDistribuicaoField = value
                Me.RaisePropertyChanged("dthDistribuicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for dthDistribuicao. Turning it off again omits the element on the next
        ''' serialization but leaves the stored date unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The date is stored as given; no time zone or kind conversion happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecebimentoDistribuicao() As Date
            Get
                Return Me.dthRecebimentoDistribuicaoField
            End Get
            Set
                Me.dthRecebimentoDistribuicaoField = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for dthRecebimentoDistribuicao, with the same read and write behavior as
        ''' the other date flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecebimentoDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthRecebimentoDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. A Nothing team omits the element, and assigning a team doesn't copy its
        ''' nroIntEquipe into this record's nroIntEquipe.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. The value is sent only when exibeMsgSpecified is True; e.g. exibeMsg = 0 with
        ''' the flag True writes an element holding 0, with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Integer
            Get
                Return Me.exibeMsgField
            End Get
            Set
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for exibeMsg, set by the serializer on read and by callers on write.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested expediente object of type expedienteED. It is stored by reference and omitted
        ''' from the XML when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property expedienteAux() As expedienteED
            Get
                Return Me.expedienteAuxField
            End Get
            Set
                Me.expedienteAuxField = value
                Me.RaisePropertyChanged("expedienteAux")
            End Set
        End Property
        
        ''' <summary>
        ''' Free-form string with no Specified flag; any value, including an empty one, is written
        ''' as given, and only Nothing drops the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCorrecao() As String
            Get
                Return Me.indCorrecaoField
            End Get
            Set
                Me.indCorrecaoField = value
                Me.RaisePropertyChanged("indCorrecao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. The nested reason object is serialized independently of the numeric
        ''' nroIntMotDevolExpediente at Order 15, so both may appear with different contents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoDevolExpedienteED() As motivoDevolExpedienteED
            Get
                Return Me.motivoDevolExpedienteEDField
            End Get
            Set
                Me.motivoDevolExpedienteEDField = value
                Me.RaisePropertyChanged("motivoDevolExpedienteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. Integer identifier of the distribution; its default 0 is only sent when
        ''' nroIntDistribuicaoExpSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDistribuicaoExp() As Integer
            Get
                Return Me.nroIntDistribuicaoExpField
            End Get
            Set
                Me.nroIntDistribuicaoExpField = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExp")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntDistribuicaoExp; after reading a response, False means the
        ''' service returned no such element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDistribuicaoExpSpecified() As Boolean
            Get
                Return Me.nroIntDistribuicaoExpFieldSpecified
            End Get
            Set
                Me.nroIntDistribuicaoExpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. This number sits beside the nested equipeED and is not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntEquipe; without it the team number is never sent, whatever
        ''' value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. Integer that is sent only together with nroIntExpedienteSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntExpediente, following the same pattern as the other Integer
        ''' flags.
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
        
        ''' <summary>
        ''' Order 14. Fiscal number sent only when nroIntFiscalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. Numeric return-reason code, kept separate from the nested
        ''' motivoDevolExpedienteED object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntMotDevolExpediente.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 16 writes the end of the period before its start at Order 17, so the element order
        ''' does not follow the chronological order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property periodoDistribuicaoFinal() As Date
            Get
                Return Me.periodoDistribuicaoFinalField
            End Get
            Set
                Me.periodoDistribuicaoFinalField = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for periodoDistribuicaoFinal; a query sending only one end of the period
        ''' sets only that end's flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoFinalSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoFinalFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17, the last element of this type. A new member would need Order 18 or higher to
        ''' be written after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property periodoDistribuicaoInicial() As Date
            Get
                Return Me.periodoDistribuicaoInicialField
            End Get
            Set
                Me.periodoDistribuicaoInicialField = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicial")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for periodoDistribuicaoInicial.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoInicialSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoInicialFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared once per class and implemented for INotifyPropertyChanged, so binding code can
        ''' subscribe without knowing the concrete type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members under the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The backing field is already assigned when this runs, so handlers see the new value.
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached. Handlers run
            ' synchronously, so an exception in one leaves the setter with the field already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One team as exchanged with the service, holding its member list and several per-type
    ''' distribution totals. Its serialized members use Order 0 to 10 under the same rule that every
    ''' serialized member needs one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.procergs.com/")>  _
    Public Class equipeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Member entries of the team. The array is stored by reference, and Nothing means no
        ''' member elements are written.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a presence flag. Its role in any update sequence is not shown by this
        ''' class, which only stores it.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The five totDistribExpTipo... fields are independent Integers, each with its own
        ''' presence flag; no total here is computed from the others.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' Status kept in a signed byte, so it can only hold values from -128 to 127.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0. Session data on the team, separate from any session object held by an enclosing
        ''' distribution record.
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
        
        ''' <summary>
        ''' Order 1. Team description string, omitted when Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The XmlElement attribute on an array writes each item as a repeated equipeFiscal element
        ''' directly inside the team element, with no wrapper. IsNullable set to true writes a
        ''' Nothing item as an element marked xsi:nil instead of skipping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                ' Returns the array itself, so replacing or editing an item in place raises no
                ' notification; assigning a new array through the setter does.
                Return Me.equipeFiscalField
            End Get
            Set
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. Team number, written only when nroIntEquipeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for the team number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Sent only together with seqAtuSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for seqAtu.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 5. First of the per-type totals, each written only when its own flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for totDistribExpTipoCriterioSusp.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Total for the Denuncia type, held as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for totDistribExpTipoDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Total for the FiscalComplem type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for totDistribExpTipoFiscalComplem.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. Total for the Pendencia type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for totDistribExpTipoPendencia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Stored as assigned and not summed here; e.g. setting the four other totals to
        ''' 2, 3, 1 and 4 leaves this at whatever value it already held.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for the overall total; it is independent of the other totals' flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. Converting an Integer outside -128 to 127 into this SByte fails at the
        ''' caller's conversion, before the setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Presence switch for tpSituacao; a stored 0 is only sent when this is True.
        ''' </summary>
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
        ''' Event raised by every setter in equipeED through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a handler attached to several teams can tell which one
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One membership of a fiscal in a team, bounded by a start and an end validity date. Its
    ''' serialized members use Order 0 to 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.procergs.com/")>  _
    Public Class equipeFiscalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The end and start validity dates are stored independently; this class doesn't check that
        ''' the start falls before the end.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested fiscalED, kept beside nroIntFiscalField with no code keeping the two in step.
        ''' </summary>
        Private fiscalEDField As fiscalED
        
        ''' <summary>
        ''' Repeats a team number that the containing equipeED also holds; nothing here copies or
        ''' checks it against the parent.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntEquipeFiscalField As Integer
        
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0. Session data for this membership entry.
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
        
        ''' <summary>
        ''' Order 1 writes the end date ahead of the start date at Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for dthFinalVigencia. False, for example, lets the entry be sent with no
        ''' end date at all rather than with Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. Start of validity, sent only when dthInicioVigenciaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for dthInicioVigencia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. Nested fiscal object, omitted from the XML when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Team number, written only with its flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntEquipe in this entry.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5. Integer for the membership entry itself, distinct from the team number and the
        ''' fiscal number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntEquipeFiscal() As Integer
            Get
                Return Me.nroIntEquipeFiscalField
            End Get
            Set
                Me.nroIntEquipeFiscalField = value
                Me.RaisePropertyChanged("nroIntEquipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntEquipeFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFiscalFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Fiscal number, not taken from the nested fiscalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for nroIntFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7, the last element written for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for seqAtu in this entry.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs after the backing field changes, like the matching methods in the other two
            ' classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
