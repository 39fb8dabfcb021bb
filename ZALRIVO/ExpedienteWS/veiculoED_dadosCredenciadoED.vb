' Defines two data types that the XmlSerializer maps to and from elements of a web service's XML
' namespace. One carries a vehicle record with a session object. The other carries a credentialed
' party's record with a session object and arrays of penalty, professional and vehicle entries.
' Each public property wraps a private field, and every setter stores the value and then calls
' RaisePropertyChanged so that listeners such as data bindings can refresh. Each value-type
' property is paired with a Boolean Specified property that decides whether its element is written
' at all, so callers must set both the value and its flag before sending. Element order in the XML
' follows each property's Order value, not the order of declaration.
Option Strict On
Option Explicit On

Imports System

Namespace ExpedienteWS
    
    ''' <summary>
    ''' Vehicle record exchanged with the service. XmlType places the type in the service namespace,
    ''' and the Unqualified form on every element writes the child elements without a namespace.
    ''' DebuggerStepThrough makes the debugger step over all of these accessors, so a breakpoint
    ''' inside one is skipped while the attribute stays. Because the XmlSerializer demands an Order
    ''' on every serialized member once any member has one, a new property here needs Order 24, or
    ''' building the serializer throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class veiculoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session object written as the first element (Order 0). It has no Specified flag and no
        ''' IsNullable setting, so a Nothing reference makes the serializer leave the element out
        ''' entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String elements have no Specified partner. Nothing omits the element, while an empty
        ''' string still writes an empty element, so the two reach the service differently.
        ''' </summary>
        Private ensinaCNHField As String
        
        ''' <summary>
        ''' Defaults to 0, which is why the Specified flag below is needed: without it, a missing
        ''' element and a real 0 could not be told apart after reading.
        ''' </summary>
        Private k230AnoFabField As Integer
        
        ''' <summary>
        ''' Gate for k230AnoFab. The serializer writes the element only when this is True, and it
        ''' sets the flag True when the element is read. Assigning k230AnoFab does not touch the
        ''' flag, so k230AnoFab = 2015 with the flag still False sends nothing.
        ''' </summary>
        Private k230AnoFabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing here omits the element on writing. When the element is absent on reading, the
        ''' field keeps its default of Nothing.
        ''' </summary>
        Private k230Categ2rField As String
        
        Private k230Categ4rField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. Incoming text such as 200 makes
        ''' deserialization fail rather than wrap around.
        ''' </summary>
        Private k230CategVinField As SByte
        
        ''' <summary>
        ''' Must be set True by the caller for k230CategVin to be written. Leaving it False drops
        ''' even a nonzero value.
        ''' </summary>
        Private k230CategVinFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a string, so any leading zeros in the incoming text survive unchanged.
        ''' </summary>
        Private k230CodClienteField As String
        
        ''' <summary>
        ''' Integer element at Order 7. Its value only travels when k230CodRecursoSpecified is True.
        ''' </summary>
        Private k230CodRecursoField As Integer
        
        Private k230CodRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element. For example, setting it to 15000 and k230KmAtualSpecified to True
        ''' writes the element with text 15000. With the flag False, nothing is written and the
        ''' receiver sees no value.
        ''' </summary>
        Private k230KmAtualField As Integer
        
        Private k230KmAtualFieldSpecified As Boolean
        
        Private k230MarcaField As String
        
        ''' <summary>
        ''' Another xs:byte element limited to -128 to 127, paired with k230PendDoctoSpecified.
        ''' </summary>
        Private k230PendDoctoField As SByte
        
        Private k230PendDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String element with no flag. Its presence depends only on whether the reference is
        ''' Nothing.
        ''' </summary>
        Private k230PlacaField As String
        
        ''' <summary>
        ''' This and the four Samd integers after it each have their own Specified flag. They are
        ''' written independently, so any subset of them can be sent.
        ''' </summary>
        Private k230SamdDesvincField As Integer
        
        Private k230SamdDesvincFieldSpecified As Boolean
        
        Private k230SamdIpvaField As Integer
        
        Private k230SamdIpvaFieldSpecified As Boolean
        
        Private k230SamdLicencField As Integer
        
        Private k230SamdLicencFieldSpecified As Boolean
        
        Private k230SamdValidField As Integer
        
        Private k230SamdValidFieldSpecified As Boolean
        
        Private k230SamdVincField As Integer
        
        Private k230SamdVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' xs:byte element. Like the other SByte fields, out-of-range text fails the read instead
        ''' of being clipped.
        ''' </summary>
        Private k230SituacaoField As SByte
        
        Private k230SituacaoFieldSpecified As Boolean
        
        Private k230TpVeiculoField As String
        
        Private k230UfPlacaField As String
        
        ''' <summary>
        ''' xs:byte element at Order 20. It is separate from the string vinculacao at Order 23, and
        ''' the two are not kept in step by this class.
        ''' </summary>
        Private k230VinculacaoField As SByte
        
        Private k230VinculacaoFieldSpecified As Boolean
        
        Private txtCategoriaField As String
        
        ''' <summary>
        ''' Integer element gated by vencimentoLicenciamentoSpecified. A default 0 is sent only if
        ''' that flag is True.
        ''' </summary>
        Private vencimentoLicenciamentoField As Integer
        
        Private vencimentoLicenciamentoFieldSpecified As Boolean
        
        Private vinculacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference itself. Changes made to the session object's own
                ' members do not raise this object's PropertyChanged.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property see the new value. The event fires even when the new value equals the
                ' old one.
                Me.dadosSessaoField = value
                ' The name string must match the property name exactly, or listeners filtering by
                ' name will not refresh. Keep it in step if the property is renamed.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ensinaCNH() As String
            Get
                Return Me.ensinaCNHField
            End Get
            Set
                Me.ensinaCNHField = value
                Me.RaisePropertyChanged("ensinaCNH")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k230AnoFab() As Integer
            Get
                Return Me.k230AnoFabField
            End Get
            Set
                Me.k230AnoFabField = value
                ' Raises only the value's own notification. Setting k230AnoFabSpecified afterwards
                ' raises a second, separate event.
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230AnoFabSpecified() As Boolean
            Get
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set
                ' The flag can be set without assigning a value. The element is then written with
                ' whatever the field holds, 0 by default.
                Me.k230AnoFabFieldSpecified = value
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k230Categ2r() As String
            Get
                Return Me.k230Categ2rField
            End Get
            Set
                Me.k230Categ2rField = value
                Me.RaisePropertyChanged("k230Categ2r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k230Categ4r() As String
            Get
                Return Me.k230Categ4rField
            End Get
            Set
                Me.k230Categ4rField = value
                Me.RaisePropertyChanged("k230Categ4r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k230CategVin() As SByte
            Get
                Return Me.k230CategVinField
            End Get
            Set
                Me.k230CategVinField = value
                ' Any SByte the caller supplies is accepted without a range check; only the
                ' receiver can reject it.
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CategVinSpecified() As Boolean
            Get
                Return Me.k230CategVinFieldSpecified
            End Get
            Set
                Me.k230CategVinFieldSpecified = value
                ' Separate notification for the flag, so a listener that tracks whether the value
                ' is present must watch this name as well as k230CategVin.
                Me.RaisePropertyChanged("k230CategVinSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k230CodCliente() As String
            Get
                Return Me.k230CodClienteField
            End Get
            Set
                Me.k230CodClienteField = value
                Me.RaisePropertyChanged("k230CodCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k230CodRecurso() As Integer
            Get
                Return Me.k230CodRecursoField
            End Get
            Set
                Me.k230CodRecursoField = value
                Me.RaisePropertyChanged("k230CodRecurso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CodRecursoSpecified() As Boolean
            Get
                Return Me.k230CodRecursoFieldSpecified
            End Get
            Set
                Me.k230CodRecursoFieldSpecified = value
                Me.RaisePropertyChanged("k230CodRecursoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k230KmAtual() As Integer
            Get
                Return Me.k230KmAtualField
            End Get
            Set
                Me.k230KmAtualField = value
                ' No check is made on the value. Negative kilometres pass through to the XML as
                ' they are.
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230KmAtualSpecified() As Boolean
            Get
                Return Me.k230KmAtualFieldSpecified
            End Get
            Set
                Me.k230KmAtualFieldSpecified = value
                ' Both the mileage and this flag must be set for the mileage to be sent, in either
                ' order. Each assignment raises its own event.
                Me.RaisePropertyChanged("k230KmAtualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k230Marca() As String
            Get
                Return Me.k230MarcaField
            End Get
            Set
                Me.k230MarcaField = value
                Me.RaisePropertyChanged("k230Marca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230PendDoctoSpecified() As Boolean
            Get
                Return Me.k230PendDoctoFieldSpecified
            End Get
            Set
                Me.k230PendDoctoFieldSpecified = value
                Me.RaisePropertyChanged("k230PendDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set
                Me.k230PlacaField = value
                ' String setters store whatever they get, including Nothing, which later drops the
                ' element from the output.
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdDesvincSpecified() As Boolean
            Get
                Return Me.k230SamdDesvincFieldSpecified
            End Get
            Set
                Me.k230SamdDesvincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdDesvincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k230SamdIpva() As Integer
            Get
                Return Me.k230SamdIpvaField
            End Get
            Set
                Me.k230SamdIpvaField = value
                ' Like the other Samd setters, this does not set the matching Specified flag.
                ' Callers building a request must set k230SamdIpvaSpecified themselves.
                Me.RaisePropertyChanged("k230SamdIpva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdIpvaSpecified() As Boolean
            Get
                Return Me.k230SamdIpvaFieldSpecified
            End Get
            Set
                Me.k230SamdIpvaFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdIpvaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k230SamdLicenc() As Integer
            Get
                Return Me.k230SamdLicencField
            End Get
            Set
                Me.k230SamdLicencField = value
                Me.RaisePropertyChanged("k230SamdLicenc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdLicencSpecified() As Boolean
            Get
                Return Me.k230SamdLicencFieldSpecified
            End Get
            Set
                Me.k230SamdLicencFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdLicencSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k230SamdValid() As Integer
            Get
                Return Me.k230SamdValidField
            End Get
            Set
                Me.k230SamdValidField = value
                Me.RaisePropertyChanged("k230SamdValid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdValidSpecified() As Boolean
            Get
                Return Me.k230SamdValidFieldSpecified
            End Get
            Set
                Me.k230SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdValidSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k230SamdVinc() As Integer
            Get
                Return Me.k230SamdVincField
            End Get
            Set
                Me.k230SamdVincField = value
                Me.RaisePropertyChanged("k230SamdVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdVincSpecified() As Boolean
            Get
                Return Me.k230SamdVincFieldSpecified
            End Get
            Set
                Me.k230SamdVincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdVincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set
                Me.k230SituacaoField = value
                ' Stores the value and notifies. The caller is responsible for any meaning tied to
                ' particular numbers.
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SituacaoSpecified() As Boolean
            Get
                Return Me.k230SituacaoFieldSpecified
            End Get
            Set
                Me.k230SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230SituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set
                Me.k230TpVeiculoField = value
                ' Order 18 places this element after k230Situacao and before k230UfPlaca in the
                ' written XML, whatever the order of the properties in this class.
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230VinculacaoSpecified() As Boolean
            Get
                Return Me.k230VinculacaoFieldSpecified
            End Get
            Set
                Me.k230VinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230VinculacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set
                Me.vencimentoLicenciamentoField = value
                ' Setting this without vencimentoLicenciamentoSpecified leaves the element out of
                ' the request.
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vencimentoLicenciamentoSpecified() As Boolean
            Get
                Return Me.vencimentoLicenciamentoFieldSpecified
            End Get
            Set
                Me.vencimentoLicenciamentoFieldSpecified = value
                ' After reading a response, this is True only if the element was present. Check it
                ' before trusting vencimentoLicenciamento.
                Me.RaisePropertyChanged("vencimentoLicenciamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set
                Me.vinculacaoField = value
                ' Last serialized member of this class (Order 23).
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. When no handler is attached, RaiseEvent does nothing,
        ''' so the setters work without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can notify for their own properties. The name is passed
        ''' on without being checked against any real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread before the setter returns. A
            ' handler that throws makes the assignment appear to fail, even though the field has
            ' already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Credentialed-party record at Order 0 onward, in the same namespace with the same
        ''' Unqualified element form. As an Integer, any leading zeros in the incoming digits are
        ''' lost: element text 01310100 reads back as 1310100 and is written out without the zero.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' The cep value is written only when this is True. The serializer sets it True when the
        ''' element appears in a response.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element paired with codMunicipioSpecified. It is kept separately from
        ''' codMunicipioSede, and this class does not relate the two.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codMunicipioSedeField As Integer
        
        Private codMunicipioSedeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, so incoming values outside -32768 to 32767 fail to deserialize.
        ''' </summary>
        Private codRegionalField As Short
        
        Private codRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same session type as in veiculoED, here written at Order 4 between codRegional and
        ''' dthValidadeCreden. A Nothing reference omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date maps to xs:dateTime by default. Its Kind affects the time-zone suffix written, and
        ''' the default value 1/1/0001 is sent if the flag is set without assigning a date.
        ''' </summary>
        Private dthValidadeCredenField As Date
        
        ''' <summary>
        ''' Gate for dthValidadeCreden. Reading a response without the element leaves this False and
        ''' the date at its default.
        ''' </summary>
        Private dthValidadeCredenFieldSpecified As Boolean
        
        Private enderecoField As String
        
        ''' <summary>
        ''' String with no flag. Its presence depends only on whether the reference is Nothing.
        ''' </summary>
        Private indResponsavelPresenteField As String
        
        ''' <summary>
        ''' Each array is written as a run of repeated elements with no wrapper element. With
        ''' IsNullable, a Nothing entry inside the array is written as an element marked xsi:nil
        ''' instead of being skipped, so entry positions are kept.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED
        
        ''' <summary>
        ''' Three fields share profisVincDesvincED, each under its own element name and Order. The
        ''' serializer keeps them apart by element name, not by content.
        ''' </summary>
        Private listaProfisVincDesvincEDField() As profisVincDesvincED
        
        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED
        
        Private listaProfissionaisVinculadosField() As profisVincDesvincED
        
        ''' <summary>
        ''' Three arrays of veicVincDesvincED, at Orders 12, 13 and 14. Entries of one are not moved
        ''' into or checked against the others here.
        ''' </summary>
        Private listaVeicVincDesvincEDField() As veicVincDesvincED
        
        Private listaVeiculosDesvinculadosField() As veicVincDesvincED
        
        Private listaVeiculosVinculadosField() As veicVincDesvincED
        
        ''' <summary>
        ''' Plain string elements from Order 15 to 19. Each is omitted when Nothing.
        ''' </summary>
        Private nomeField As String
        
        Private nomeFantasiaField As String
        
        Private nomeMunicipioField As String
        
        Private nomeMunicipioSedeField As String
        
        Private nomeRegionalField As String
        
        ''' <summary>
        ''' Integer element paired with nroIntDadosCredenciadoSpecified. A default 0 is sent only
        ''' when that flag is True.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long holds up to 19 digits. As with cep, leading zeros in the incoming text are not
        ''' kept, and the element is sent only when telefoneSpecified is True.
        ''' </summary>
        Private telefoneField As Long
        
        ''' <summary>
        ''' Last flag in the class. A new serialized property here would need Order 23 to keep the
        ''' Order sequence valid.
        ''' </summary>
        Private telefoneFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                ' As in veiculoED, assigning the value leaves codMunicipioSpecified unchanged.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipioSede() As Integer
            Get
                Return Me.codMunicipioSedeField
            End Get
            Set
                Me.codMunicipioSedeField = value
                Me.RaisePropertyChanged("codMunicipioSede")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSedeSpecified() As Boolean
            Get
                Return Me.codMunicipioSedeFieldSpecified
            End Get
            Set
                Me.codMunicipioSedeFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSedeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                ' No range check beyond the Short type itself. Assigning a larger number from an
                ' Integer needs a conversion under Option Strict.
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidadeCreden() As Date
            Get
                ' Returns the stored Date by value, so changing the returned copy does not affect
                ' this object.
                Return Me.dthValidadeCredenField
            End Get
            Set
                ' The Kind of the assigned Date is kept as given. No conversion to UTC or local
                ' time is done here.
                Me.dthValidadeCredenField = value
                Me.RaisePropertyChanged("dthValidadeCreden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCredenSpecified() As Boolean
            Get
                Return Me.dthValidadeCredenFieldSpecified
            End Get
            Set
                Me.dthValidadeCredenFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCredenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indResponsavelPresente() As String
            Get
                Return Me.indResponsavelPresenteField
            End Get
            Set
                Me.indResponsavelPresenteField = value
                Me.RaisePropertyChanged("indResponsavelPresente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                ' Hands out the stored array itself. Editing its items changes this object without
                ' raising PropertyChanged; only assigning a new array notifies listeners.
                Return Me.listaPenalidadeEDField
            End Get
            Set
                ' Stores the caller's array reference, so later changes the caller makes to that
                ' array show up here without any notification.
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property listaProfisVincDesvincED() As profisVincDesvincED()
            Get
                Return Me.listaProfisVincDesvincEDField
            End Get
            Set
                Me.listaProfisVincDesvincEDField = value
                Me.RaisePropertyChanged("listaProfisVincDesvincED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
        Public Property listaProfissionaisDesvinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisDesvinculadosField
            End Get
            Set
                Me.listaProfissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisDesvinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)>  _
        Public Property listaProfissionaisVinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisVinculadosField
            End Get
            Set
                Me.listaProfissionaisVinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisVinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                ' Replacing the array raises listaVeicVincDesvincED only. Listeners of the other
                ' vehicle lists are not notified.
                Me.listaVeicVincDesvincEDField = value
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=14)>  _
        Public Property listaVeiculosVinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosVinculadosField
            End Get
            Set
                Me.listaVeiculosVinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosVinculados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeRegional() As String
            Get
                Return Me.nomeRegionalField
            End Get
            Set
                Me.nomeRegionalField = value
                Me.RaisePropertyChanged("nomeRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                ' Paired with nroIntDadosCredenciadoSpecified, which must also be True for the
                ' number to be sent.
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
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
                ' Raises the flag's own name. Listeners bound to nroIntFiscalizacao alone will not
                ' see the change in presence.
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                ' Any Long is accepted, including negative numbers. It goes to the XML as written.
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event from the one in veiculoED. Subscribing on one object does not notify for
        ''' changes on another, including the session objects they hold.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in veiculoED. Every setter above funnels its change through
        ''' here with its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call. Handlers receive this object
            ' as the sender and can read the new value back through the named property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
