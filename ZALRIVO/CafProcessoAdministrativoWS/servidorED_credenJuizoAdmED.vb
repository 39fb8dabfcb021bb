' Four data classes map .NET objects to and from XML elements through XmlSerializer, with no logic
' beyond storing each value and announcing the change. afastamentoServidorED nests a
' motivoAfastServidorED and a servidorED, while servidorED holds arrays of afastamentoServidorED
' and servidorTpServidorED, and credenJuizoAdmED nests credenciadoED, credenciadoProfissionalED
' and juizoAdmissibilidadeED. All four classes carry a sessionED in dadosSessao. Every setter
' stores its value and then calls the class's own RaisePropertyChanged, so listeners also see
' assignments the serializer makes while reading. Each value-type element has a companion
' Specified flag that decides whether the element is written, so callers must set the value and
' its flag together.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Partial Public Class motivoAfastServidorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session object written as the first child element (Order 0); a Nothing value writes no
        ''' dadosSessao element because the element is not declared nullable.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Reference-typed text with no Specified companion: Nothing omits the element, while an
        ''' empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as free text rather than a Boolean, so whatever string is assigned is written
        ''' verbatim and is never checked against a fixed set of values.
        ''' </summary>
        Private indObrigaDthFimField As String
        
        ''' <summary>
        ''' An Integer defaults to 0, so an unset id and a real id of 0 cannot be told apart without
        ''' the flag below.
        ''' </summary>
        Private nroIntMotAfastServidorField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with nroIntMotAfastServidor by name. With the value 7 and
        ''' the flag False no element is written; with the flag True,
        ''' &lt;nroIntMotAfastServidor&gt;7&lt;/nroIntMotAfastServidor&gt; is written. On reading,
        ''' the flag becomes True only when the element was present.
        ''' </summary>
        Private nroIntMotAfastServidorFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference itself, so changes made to the returned sessionED's
                ' members raise no event on this object.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads the
                ' property back already gets the new value.
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                ' Returns Nothing when no descricao element was read or assigned.
                Return Me.descricaoField
            End Get
            Set
                ' Stored as given; no trimming or length check is applied.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indObrigaDthFim() As String
            Get
                ' Returns Nothing when the element was absent from the XML that was read.
                Return Me.indObrigaDthFimField
            End Get
            Set
                Me.indObrigaDthFimField = value
                Me.RaisePropertyChanged("indObrigaDthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMotAfastServidor() As Integer
            Get
                ' Returns 0 both when the element was absent and when it held 0; read
                ' nroIntMotAfastServidorSpecified to tell the two apart.
                Return Me.nroIntMotAfastServidorField
            End Get
            Set
                ' Setting the number does not set its Specified flag, so an assignment alone still
                ' leaves the element out of the XML that is written.
                Me.nroIntMotAfastServidorField = value
                Me.RaisePropertyChanged("nroIntMotAfastServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastServidorSpecified() As Boolean
            Get
                ' The flag is marked XmlIgnore, so it never appears as an element itself; it only
                ' steers the element for nroIntMotAfastServidor.
                Return Me.nroIntMotAfastServidorFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastServidorFieldSpecified = value
                ' The event name carries the Specified suffix, so listeners watching only
                ' nroIntMotAfastServidor do not see changes to the flag.
                Me.RaisePropertyChanged("nroIntMotAfastServidorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create the hidden PropertyChangedEvent delegate
        ''' field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class; the argument must match the property name exactly,
        ''' or bound listeners will look up the wrong member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed on another thread
            ' between the test and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setters work
            ' without any listener attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' A new event-args object is built on each call, and this object is passed as the
                ' sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Partial Public Class afastamentoServidorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session data for the absence record, written first (Order 0).
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue, so an end date left unassigned would look like a real
        ''' date unless its flag stays False.
        ''' </summary>
        Private dthFimField As Date
        
        ''' <summary>
        ''' Controls the dthFim element: with the flag False the element is omitted whatever date is
        ''' stored.
        ''' </summary>
        Private dthFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Start date, written at Order 2 after dthFim, so the element order differs from
        ''' chronological order.
        ''' </summary>
        Private dthInicioField As Date
        
        ''' <summary>
        ''' Must be set to True alongside dthInicio, or the start date is dropped on write.
        ''' </summary>
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested reason object, written as a full child element with its own dadosSessao and id.
        ''' </summary>
        Private motivoAfastServidorEDField As motivoAfastServidorED
        
        ''' <summary>
        ''' Reference-typed text with no flag; Nothing omits the element.
        ''' </summary>
        Private motivoCancelamentoField As String
        
        ''' <summary>
        ''' The absence's own numeric id; 0 is the default and is written only when its flag is
        ''' True.
        ''' </summary>
        Private nroIntAfastamentoServidorField As Integer
        
        ''' <summary>
        ''' Set by XmlSerializer on read when the id element was present.
        ''' </summary>
        Private nroIntAfastamentoServidorFieldSpecified As Boolean
        
        ''' <summary>
        ''' This id is stored separately from motivoAfastServidorED.nroIntMotAfastServidor, and
        ''' nothing here keeps the two equal.
        ''' </summary>
        Private nroIntMotAfastServidorField As Integer
        
        ''' <summary>
        ''' Controls only this top-level id, not the id inside the nested reason object.
        ''' </summary>
        Private nroIntMotAfastServidorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of servidorED.nroIntServidor; assigning one does not update the
        ''' other.
        ''' </summary>
        Private nroIntServidorField As Integer
        
        ''' <summary>
        ''' Controls only this id element.
        ''' </summary>
        Private nroIntServidorFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes nested objects by value. If this servidorED lists this same absence
        ''' in its afastamentos array, the graph forms a cycle that the serializer rejects with an
        ''' exception, so the graph must stay a tree.
        ''' </summary>
        Private servidorEDField As servidorED
        
        ''' <summary>
        ''' An SByte maps to xs:byte and holds only -128 to 127; a value outside that range in the
        ''' XML fails to read.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' Written last with tpSituacao (Order 9) when True.
        ''' </summary>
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
        Public Property dthFim() As Date
            Get
                ' Returns Date.MinValue when neither XML nor a caller has set a date.
                Return Me.dthFimField
            End Get
            Set
                ' The Kind of the assigned Date is kept as given, and XmlSerializer writes it
                ' according to that Kind.
                Me.dthFimField = value
                Me.RaisePropertyChanged("dthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSpecified() As Boolean
            Get
                ' True after a read only if a dthFim element was present.
                Return Me.dthFimFieldSpecified
            End Get
            Set
                ' Setting this to False leaves the stored date in place but stops it from being
                ' written.
                Me.dthFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicio() As Date
            Get
                ' Returns Date.MinValue until a date is read or assigned.
                Return Me.dthInicioField
            End Get
            Set
                ' No check keeps dthInicio at or before dthFim; any pair of dates is accepted.
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                ' Read this before trusting dthInicio after deserialization.
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoAfastServidorED() As motivoAfastServidorED
            Get
                ' Returns Nothing when the absence carries no nested reason element.
                Return Me.motivoAfastServidorEDField
            End Get
            Set
                ' The reference is stored as given, so later changes to that object show up here
                ' and in any other record sharing it.
                Me.motivoAfastServidorEDField = value
                Me.RaisePropertyChanged("motivoAfastServidorED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motivoCancelamento() As String
            Get
                ' Returns Nothing when no cancellation text was supplied.
                Return Me.motivoCancelamentoField
            End Get
            Set
                Me.motivoCancelamentoField = value
                Me.RaisePropertyChanged("motivoCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAfastamentoServidor() As Integer
            Get
                ' Returns 0 for both a missing id and a literal 0; check the flag below.
                Return Me.nroIntAfastamentoServidorField
            End Get
            Set
                Me.nroIntAfastamentoServidorField = value
                Me.RaisePropertyChanged("nroIntAfastamentoServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAfastamentoServidorSpecified() As Boolean
            Get
                ' Reflects presence of the id element, not whether its value is non-zero.
                Return Me.nroIntAfastamentoServidorFieldSpecified
            End Get
            Set
                Me.nroIntAfastamentoServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAfastamentoServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotAfastServidor() As Integer
            Get
                ' May differ from the id inside motivoAfastServidorED, since each is read from its
                ' own element.
                Return Me.nroIntMotAfastServidorField
            End Get
            Set
                Me.nroIntMotAfastServidorField = value
                Me.RaisePropertyChanged("nroIntMotAfastServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastServidorSpecified() As Boolean
            Get
                ' True only when the top-level nroIntMotAfastServidor element was present.
                Return Me.nroIntMotAfastServidorFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntServidor() As Integer
            Get
                ' Returns 0 when the element was absent.
                Return Me.nroIntServidorField
            End Get
            Set
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServidorSpecified() As Boolean
            Get
                ' Set on read when nroIntServidor appeared in the XML.
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property servidorED() As servidorED
            Get
                ' Returns Nothing when no nested servidorED element was present.
                Return Me.servidorEDField
            End Get
            Set
                ' Assigning a servidorED whose afastamentos contains this object creates the cycle
                ' described at the field.
                Me.servidorEDField = value
                Me.RaisePropertyChanged("servidorED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Returns 0 when tpSituacao was absent; check tpSituacaoSpecified.
                Return Me.tpSituacaoField
            End Get
            Set
                ' Only SByte values can be assigned, so the -128 to 127 range is enforced by the
                ' type itself.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                ' Governs whether tpSituacao is written.
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Raises its own event name, separate from the tpSituacao event.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing delegate for this class is separate from those of the other classes in this
        ''' namespace.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in the other classes: copy the delegate, test it for Nothing, then
        ''' invoke it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy protects the test-and-call pair against concurrent unsubscription.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the call when there are no listeners.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this absence record.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Partial Public Class servidorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because the property carries XmlElement rather than XmlArray, each absence is written as
        ''' a repeated afastamentos element with no wrapper. A Nothing or empty array writes none,
        ''' and a Nothing entry is written as an element marked xsi:nil because IsNullable is True.
        ''' </summary>
        Private afastamentosField() As afastamentoServidorED
        
        ''' <summary>
        ''' A Long with a Specified companion; 0 is the default value.
        ''' </summary>
        Private codOperKsca01Field As Long
        
        ''' <summary>
        ''' Must be True for codOperKsca01 to be written.
        ''' </summary>
        Private codOperKsca01FieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a number, so leading zeros are not kept: a value entered as 00012345678 is
        ''' written as 12345678.
        ''' </summary>
        Private cpfServidorField As Long
        
        ''' <summary>
        ''' Controls the cpfServidor element; the stored number is kept even when this is False.
        ''' </summary>
        Private cpfServidorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Session object written at Order 3, after the operator code and cpfServidor rather than
        ''' first.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Text with no format check and no Specified flag; Nothing omits the element.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Written as repeated listaServidorTpServidorED elements with no wrapper, with nil markers
        ''' for Nothing entries, in the same way as afastamentos.
        ''' </summary>
        Private listaServidorTpServidorEDField() As servidorTpServidorED
        
        ''' <summary>
        ''' Nothing omits the element; an empty string writes an empty one.
        ''' </summary>
        Private nomeServidorField As String
        
        ''' <summary>
        ''' Phone number held as a Long, so any leading zero or formatting characters are lost.
        ''' </summary>
        Private nroCelularField As Long
        
        ''' <summary>
        ''' Set True to write nroCelular.
        ''' </summary>
        Private nroCelularFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric id of this record; 0 by default.
        ''' </summary>
        Private nroIntServidorField As Integer
        
        ''' <summary>
        ''' True on read only when nroIntServidor was in the XML.
        ''' </summary>
        Private nroIntServidorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long id with its own presence flag.
        ''' </summary>
        Private nroMatriculaIdField As Long
        
        ''' <summary>
        ''' Governs nroMatriculaId output.
        ''' </summary>
        Private nroMatriculaIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed text; no flag, so Nothing means the element is omitted.
        ''' </summary>
        Private siglaClienteKsca01Field As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, so the range is -128 to 127.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' Governs tpSituacao output for this class.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("afastamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentos() As afastamentoServidorED()
            Get
                ' Returns the array itself, so changing its elements changes this object without
                ' raising PropertyChanged.
                Return Me.afastamentosField
            End Get
            Set
                ' The event fires only when the whole array is replaced, not when an element
                ' inside it changes.
                Me.afastamentosField = value
                Me.RaisePropertyChanged("afastamentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperKsca01() As Long
            Get
                ' Returns 0 when the element was absent.
                Return Me.codOperKsca01Field
            End Get
            Set
                Me.codOperKsca01Field = value
                Me.RaisePropertyChanged("codOperKsca01")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperKsca01Specified() As Boolean
            Get
                ' Read after deserialization to tell whether codOperKsca01 was present.
                Return Me.codOperKsca01FieldSpecified
            End Get
            Set
                Me.codOperKsca01FieldSpecified = value
                Me.RaisePropertyChanged("codOperKsca01Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfServidor() As Long
            Get
                ' Returns the numeric value; format it yourself if a fixed width is needed.
                Return Me.cpfServidorField
            End Get
            Set
                Me.cpfServidorField = value
                Me.RaisePropertyChanged("cpfServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfServidorSpecified() As Boolean
            Get
                ' True only when a cpfServidor element was read or the flag was set by a caller.
                Return Me.cpfServidorFieldSpecified
            End Get
            Set
                Me.cpfServidorFieldSpecified = value
                Me.RaisePropertyChanged("cpfServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property email() As String
            Get
                ' Returns Nothing when no email element was present.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaServidorTpServidorED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaServidorTpServidorED() As servidorTpServidorED()
            Get
                ' Returns Nothing when no listaServidorTpServidorED elements were read.
                Return Me.listaServidorTpServidorEDField
            End Get
            Set
                ' Replacing the array raises one event; editing its items raises none.
                Me.listaServidorTpServidorEDField = value
                Me.RaisePropertyChanged("listaServidorTpServidorED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeServidor() As String
            Get
                Return Me.nomeServidorField
            End Get
            Set
                Me.nomeServidorField = value
                Me.RaisePropertyChanged("nomeServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroCelular() As Long
            Get
                ' Returns 0 when no number was supplied.
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCelularSpecified() As Boolean
            Get
                ' The flag must be set alongside nroCelular, or the number is not written.
                Return Me.nroCelularFieldSpecified
            End Get
            Set
                Me.nroCelularFieldSpecified = value
                Me.RaisePropertyChanged("nroCelularSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntServidor() As Integer
            Get
                ' Returns 0 for an absent id; check nroIntServidorSpecified.
                Return Me.nroIntServidorField
            End Get
            Set
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServidorSpecified() As Boolean
            Get
                ' On read, reflects whether the nroIntServidor element appeared.
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroMatriculaId() As Long
            Get
                ' Returns 0 when the element was absent.
                Return Me.nroMatriculaIdField
            End Get
            Set
                Me.nroMatriculaIdField = value
                Me.RaisePropertyChanged("nroMatriculaId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMatriculaIdSpecified() As Boolean
            Get
                ' Governs whether nroMatriculaId is written.
                Return Me.nroMatriculaIdFieldSpecified
            End Get
            Set
                Me.nroMatriculaIdFieldSpecified = value
                Me.RaisePropertyChanged("nroMatriculaIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property siglaClienteKsca01() As String
            Get
                ' Returns Nothing when no siglaClienteKsca01 element was present.
                Return Me.siglaClienteKsca01Field
            End Get
            Set
                Me.siglaClienteKsca01Field = value
                Me.RaisePropertyChanged("siglaClienteKsca01")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Returns 0 when tpSituacao was absent.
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
                ' Written at Order 11 together with tpSituacao when True.
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Clearing the flag keeps the stored tpSituacao value but drops it from the
                ' output.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing delegate for servidorED listeners only.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter of servidorED passes its own property name here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy guards against the delegate turning Nothing between the test and the
            ' call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' No listeners means the call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this servidorED.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Partial Public Class credenJuizoAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Text written first (Order 0); Nothing omits the element.
        ''' </summary>
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' Nested credenciadoED object, written as a full child element.
        ''' </summary>
        Private credenciadoEDField As credenciadoED
        
        ''' <summary>
        ''' Nested credenciadoProfissionalED object; Nothing omits the element.
        ''' </summary>
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        ''' <summary>
        ''' Session object written at Order 3 in this class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Text with no flag and no format check.
        ''' </summary>
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Nested juizoAdmissibilidadeED object, stored separately from the numeric id below.
        ''' </summary>
        Private juizoAdmissibilidadeEDField As juizoAdmissibilidadeED
        
        ''' <summary>
        ''' Integer id of this record; 0 by default.
        ''' </summary>
        Private nroIntCredenJuizoAdmField As Integer
        
        ''' <summary>
        ''' Set True to write nroIntCredenJuizoAdm.
        ''' </summary>
        Private nroIntCredenJuizoAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of the nested juizoAdmissibilidadeED; nothing here syncs the two.
        ''' </summary>
        Private nroIntJuizoAdmissibilidadeField As Integer
        
        ''' <summary>
        ''' Governs output of nroIntJuizoAdmissibilidade only.
        ''' </summary>
        Private nroIntJuizoAdmissibilidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short maps to xs:short, with a range of -32768 to 32767.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        ''' <summary>
        ''' Must be True for tpCredenKgid213 to be written.
        ''' </summary>
        Private tpCredenKgid213FieldSpecified As Boolean
        
        ''' <summary>
        ''' Short-typed code, with the same -32768 to 32767 range.
        ''' </summary>
        Private tpProfisKgid206Field As Short
        
        ''' <summary>
        ''' Governs tpProfisKgid206 output.
        ''' </summary>
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element (Order 10); text with no flag, so Nothing omits it.
        ''' </summary>
        Private ufDocIdentKgid205Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codClienteKgid200() As String
            Get
                ' Returns Nothing when the element was absent.
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                ' Returns the nested object itself rather than a copy of it.
                Return Me.credenciadoEDField
            End Get
            Set
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                ' Returns Nothing when no credenciadoProfissionalED element was read.
                Return Me.credenciadoProfissionalEDField
            End Get
            Set
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the session object stored by the serializer or a caller.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property docIdentKgid205() As String
            Get
                ' Returns the stored text unchanged.
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property juizoAdmissibilidadeED() As juizoAdmissibilidadeED
            Get
                ' Returns Nothing when the nested element was absent.
                Return Me.juizoAdmissibilidadeEDField
            End Get
            Set
                Me.juizoAdmissibilidadeEDField = value
                Me.RaisePropertyChanged("juizoAdmissibilidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntCredenJuizoAdm() As Integer
            Get
                ' Returns 0 for a missing id; check nroIntCredenJuizoAdmSpecified.
                Return Me.nroIntCredenJuizoAdmField
            End Get
            Set
                Me.nroIntCredenJuizoAdmField = value
                Me.RaisePropertyChanged("nroIntCredenJuizoAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCredenJuizoAdmSpecified() As Boolean
            Get
                ' True on read only when nroIntCredenJuizoAdm was present.
                Return Me.nroIntCredenJuizoAdmFieldSpecified
            End Get
            Set
                Me.nroIntCredenJuizoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCredenJuizoAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntJuizoAdmissibilidade() As Integer
            Get
                ' Returns 0 when the element was absent.
                Return Me.nroIntJuizoAdmissibilidadeField
            End Get
            Set
                Me.nroIntJuizoAdmissibilidadeField = value
                Me.RaisePropertyChanged("nroIntJuizoAdmissibilidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntJuizoAdmissibilidadeSpecified() As Boolean
            Get
                ' Read this before trusting nroIntJuizoAdmissibilidade.
                Return Me.nroIntJuizoAdmissibilidadeFieldSpecified
            End Get
            Set
                Me.nroIntJuizoAdmissibilidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntJuizoAdmissibilidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpCredenKgid213() As Short
            Get
                ' Returns 0 when tpCredenKgid213 was absent.
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                ' Reflects whether tpCredenKgid213 was present, not whether it is non-zero.
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpProfisKgid206() As Short
            Get
                ' Returns 0 when the element was absent.
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                ' Governs whether tpProfisKgid206 is written.
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                ' Returns Nothing when no ufDocIdentKgid205 element was present.
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' Stored as given; no length or case check is applied.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing delegate for credenJuizoAdmED listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by each setter with that property's exact name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate so that concurrent unsubscription cannot cause a Nothing
            ' invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skipped when no handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this credenJuizoAdmED.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
