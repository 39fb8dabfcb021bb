' Holds one record that is read from and written to XML by XmlSerializer, and tells listeners
' whenever any of its values is replaced. Every property is a plain wrapper over a private field,
' and its setter stores the value and then raises PropertyChanged with the property's own name.
' Each value-type element except k154ServBca, k154ServBinco and k154Servico, which are strings,
' has a companion Boolean flag that XmlSerializer reads to decide whether the element is written
' at all. Element order in the XML is fixed by the Order numbers 0 through 18. The three array
' properties have no wrapper element and may carry nil entries.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS

    ''' <summary>
    ''' XmlType places the class's child elements under the given XML namespace, but each element is
    ''' declared Unqualified, so the children themselves are written without a namespace prefix.
    ''' DebuggerStepThrough makes the debugger step over these property bodies instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.example/")>  _
    Public Class habServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed with no IsNullable flag, so a Nothing value simply leaves the ajuda
        ''' element out of the XML rather than writing a nil element.
        ''' </summary>
        Private ajudaField As String

        ''' <summary>
        ''' Each array item becomes its own sibling codHabServicoList element with no wrapper. An
        ''' item with no value is written as an element marked xsi:nil, while a Nothing array writes
        ''' no elements at all.
        ''' </summary>
        Private codHabServicoListField() As System.Nullable(Of Short)

        ''' <summary>
        ''' Serialized as a nested element carrying the sessionED members; left out when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' SByte maps to the XML schema byte type, so only values from -128 to 127 fit here and in
        ''' the other SByte fields.
        ''' </summary>
        Private k154AtivoField As SByte

        ''' <summary>
        ''' Paired by name with k154AtivoField through the k154AtivoSpecified property: on output
        ''' the k154Ativo element is written only while this is True, and on input XmlSerializer
        ''' sets it True when the element is present. Example: k154Ativo = 1 with this left False
        ''' produces no k154Ativo element.
        ''' </summary>
        Private k154AtivoFieldSpecified As Boolean

        Private k154AutAefsField As SByte

        Private k154AutAefsFieldSpecified As Boolean

        ''' <summary>
        ''' Short maps to the schema short type, so codes and counts kept in Short fields must stay
        ''' within -32768 to 32767.
        ''' </summary>
        Private k154CodServField As Short

        Private k154CodServFieldSpecified As Boolean

        Private k154DescField As String

        Private k154IndEmissaoField As SByte

        Private k154IndEmissaoFieldSpecified As Boolean

        Private k154InternetField As SByte

        Private k154InternetFieldSpecified As Boolean

        Private k154OrdemField As Short

        Private k154OrdemFieldSpecified As Boolean

        Private k154PrazoCedencField As Short

        Private k154PrazoCedencFieldSpecified As Boolean

        Private k154QtdItemField As Short

        Private k154QtdItemFieldSpecified As Boolean

        Private k154QtdItemAbertoField As Short

        Private k154QtdItemAbertoFieldSpecified As Boolean

        ''' <summary>
        ''' The only Integer field, mapping to the schema int type, with its own Specified flag like
        ''' the Short and SByte fields.
        ''' </summary>
        Private k154SeqAtuField As Integer

        Private k154SeqAtuFieldSpecified As Boolean

        ''' <summary>
        ''' k154ServBca, k154ServBinco and k154Servico are strings with no Specified flag; for them
        ''' Nothing alone decides omission.
        ''' </summary>
        Private k154ServBcaField As String

        Private k154ServBincoField As String

        Private k154ServicoField As String

        ''' <summary>
        ''' Both list fields serialize like codHabServicoList: one element per item named after the
        ''' property, nil for Nothing items.
        ''' </summary>
        Private listaHabServicoCriterioField() As habServicoCriterioED

        Private listaRenachField() As habRenachED

        ''' <summary>
        ''' Once any serialized member carries an Order, XmlSerializer requires every serialized
        ''' member to carry one, so a new element property needs its own Order value, or
        ''' serialization of the type fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The field is assigned before the event is raised so that a handler reading ajuda
                ' already sees the new value. The event fires even when the new value equals the
                ' old one.
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable applies to the individual array items, which is what allows a Nothing entry
        ''' to be written as a nil element instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("codHabServicoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property codHabServicoList() As System.Nullable(Of Short)()
            Get
                Return Me.codHabServicoListField
            End Get
            Set
                Me.codHabServicoListField = value
                Me.RaisePropertyChanged("codHabServicoList")
            End Set
        End Property

        ''' <summary>
        ''' Replacing the sessionED reference raises the event here, but changes made inside the
        ''' nested object raise nothing on this instance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k154Ativo() As SByte
            Get
                Return Me.k154AtivoField
            End Get
            Set
                ' Assigning a value does not touch k154AtivoSpecified; callers that want the
                ' element written must also set that flag to True.
                Me.k154AtivoField = value
                Me.RaisePropertyChanged("k154Ativo")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer still finds it by the
        ''' property name pattern ending in Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154AtivoSpecified() As Boolean
            Get
                Return Me.k154AtivoFieldSpecified
            End Get
            Set
                Me.k154AtivoFieldSpecified = value
                Me.RaisePropertyChanged("k154AtivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k154AutAefs() As SByte
            Get
                Return Me.k154AutAefsField
            End Get
            Set
                Me.k154AutAefsField = value
                Me.RaisePropertyChanged("k154AutAefs")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154AutAefsSpecified() As Boolean
            Get
                Return Me.k154AutAefsFieldSpecified
            End Get
            Set
                Me.k154AutAefsFieldSpecified = value
                Me.RaisePropertyChanged("k154AutAefsSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pattern as k154Ativo: a zero code with its flag True is written as
        ''' 0, while any code with the flag False is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k154CodServ() As Short
            Get
                Return Me.k154CodServField
            End Get
            Set
                Me.k154CodServField = value
                Me.RaisePropertyChanged("k154CodServ")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154CodServSpecified() As Boolean
            Get
                Return Me.k154CodServFieldSpecified
            End Get
            Set
                Me.k154CodServFieldSpecified = value
                Me.RaisePropertyChanged("k154CodServSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k154Desc() As String
            Get
                Return Me.k154DescField
            End Get
            Set
                Me.k154DescField = value
                Me.RaisePropertyChanged("k154Desc")
            End Set
        End Property

        ''' <summary>
        ''' The remaining SByte and Short properties up to k154SeqAtu each follow the same rule,
        ''' where the value and its Specified flag must be set together for the element to appear in
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k154IndEmissao() As SByte
            Get
                Return Me.k154IndEmissaoField
            End Get
            Set
                Me.k154IndEmissaoField = value
                Me.RaisePropertyChanged("k154IndEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154IndEmissaoSpecified() As Boolean
            Get
                Return Me.k154IndEmissaoFieldSpecified
            End Get
            Set
                Me.k154IndEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("k154IndEmissaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k154Internet() As SByte
            Get
                Return Me.k154InternetField
            End Get
            Set
                Me.k154InternetField = value
                Me.RaisePropertyChanged("k154Internet")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154InternetSpecified() As Boolean
            Get
                Return Me.k154InternetFieldSpecified
            End Get
            Set
                Me.k154InternetFieldSpecified = value
                Me.RaisePropertyChanged("k154InternetSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k154Ordem() As Short
            Get
                Return Me.k154OrdemField
            End Get
            Set
                Me.k154OrdemField = value
                Me.RaisePropertyChanged("k154Ordem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154OrdemSpecified() As Boolean
            Get
                Return Me.k154OrdemFieldSpecified
            End Get
            Set
                Me.k154OrdemFieldSpecified = value
                Me.RaisePropertyChanged("k154OrdemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k154PrazoCedenc() As Short
            Get
                Return Me.k154PrazoCedencField
            End Get
            Set
                Me.k154PrazoCedencField = value
                Me.RaisePropertyChanged("k154PrazoCedenc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154PrazoCedencSpecified() As Boolean
            Get
                Return Me.k154PrazoCedencFieldSpecified
            End Get
            Set
                Me.k154PrazoCedencFieldSpecified = value
                Me.RaisePropertyChanged("k154PrazoCedencSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k154QtdItem() As Short
            Get
                Return Me.k154QtdItemField
            End Get
            Set
                Me.k154QtdItemField = value
                Me.RaisePropertyChanged("k154QtdItem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154QtdItemSpecified() As Boolean
            Get
                Return Me.k154QtdItemFieldSpecified
            End Get
            Set
                Me.k154QtdItemFieldSpecified = value
                Me.RaisePropertyChanged("k154QtdItemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k154QtdItemAberto() As Short
            Get
                Return Me.k154QtdItemAbertoField
            End Get
            Set
                Me.k154QtdItemAbertoField = value
                Me.RaisePropertyChanged("k154QtdItemAberto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154QtdItemAbertoSpecified() As Boolean
            Get
                Return Me.k154QtdItemAbertoFieldSpecified
            End Get
            Set
                Me.k154QtdItemAbertoFieldSpecified = value
                Me.RaisePropertyChanged("k154QtdItemAbertoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer counterpart of the Short properties; with k154SeqAtuSpecified False a stored
        ''' value such as 5 is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k154SeqAtu() As Integer
            Get
                Return Me.k154SeqAtuField
            End Get
            Set
                Me.k154SeqAtuField = value
                Me.RaisePropertyChanged("k154SeqAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154SeqAtuSpecified() As Boolean
            Get
                Return Me.k154SeqAtuFieldSpecified
            End Get
            Set
                Me.k154SeqAtuFieldSpecified = value
                Me.RaisePropertyChanged("k154SeqAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 14 to 16 keep the three string elements after all numeric ones in the output
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k154ServBca() As String
            Get
                Return Me.k154ServBcaField
            End Get
            Set
                Me.k154ServBcaField = value
                Me.RaisePropertyChanged("k154ServBca")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k154ServBinco() As String
            Get
                Return Me.k154ServBincoField
            End Get
            Set
                Me.k154ServBincoField = value
                Me.RaisePropertyChanged("k154ServBinco")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k154Servico() As String
            Get
                Return Me.k154ServicoField
            End Get
            Set
                Me.k154ServicoField = value
                Me.RaisePropertyChanged("k154Servico")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new array raises the event, but writing into an element of the existing
        ''' array raises nothing, because only the setter calls RaisePropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaHabServicoCriterio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property listaHabServicoCriterio() As habServicoCriterioED()
            Get
                Return Me.listaHabServicoCriterioField
            End Get
            Set
                Me.listaHabServicoCriterioField = value
                Me.RaisePropertyChanged("listaHabServicoCriterio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("listaRenach", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property listaRenach() As habRenachED()
            Get
                Return Me.listaRenachField
            End Get
            Set
                Me.listaRenachField = value
                Me.RaisePropertyChanged("listaRenach")
            End Set
        End Property

        ''' <summary>
        ''' Stays Nothing until a handler is attached; RaiseEvent on an event with no handlers does
        ''' nothing, so setters work without any subscriber.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter routes through here with a literal name string, so renaming a property also
        ''' requires changing that string, or handlers matching on the name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners run synchronously on the caller's thread before the setter returns, so an
            ' exception thrown by a handler propagates out of the property assignment after the
            ' field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
