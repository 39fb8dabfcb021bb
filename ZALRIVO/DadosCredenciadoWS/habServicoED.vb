' Holds one record that XmlSerializer turns into and back from XML elements in the type's
' namespace, each written in the sequence set by its Order value (0 to 18). Every property is a
' plain get/set over a private field, and each setter then calls RaisePropertyChanged, so bound
' listeners see every assignment. Each value-type element is paired with a Boolean "Specified"
' property that decides whether the element is written at all. The three array properties hold
' repeated elements with no wrapper element. No property checks or changes the values it is given.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type, while every element is declared Unqualified, so
    ''' child elements carry no namespace prefix of their own. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/")>  _
    Public Class habServicoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified partner: XmlSerializer omits
        ''' the element when the field is Nothing, because IsNullable is left at its default of
        ''' False.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Each item is a Nullable(Of Short), so with IsNullable set on the property a Nothing item
        ''' is written as an empty element marked xsi:nil rather than being dropped. The array keeps
        ''' its positions that way.
        ''' </summary>
        Private codHabServicoListField() As System.Nullable(Of Short)
        
        ''' <summary>
        ''' Held by reference. Setting it to Nothing removes the dadosSessao element from the
        ''' output.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Value-type fields default to 0, so the paired Specified flag is the only way to tell
        ''' "sent as 0" from "not sent".
        ''' </summary>
        Private k154AtivoField As SByte
        
        ''' <summary>
        ''' False until set, either by the caller or by XmlSerializer when a k154Ativo element is
        ''' read. While it stays False, k154Ativo is not written.
        ''' </summary>
        Private k154AtivoFieldSpecified As Boolean
        
        Private k154AutAefsField As SByte
        
        Private k154AutAefsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pattern as the SByte fields, with a Short range of -32768 to 32767.
        ''' </summary>
        Private k154CodServField As Short
        
        Private k154CodServFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields like this one and the three k154Serv... fields rely on Nothing, not a
        ''' flag, to be left out.
        ''' </summary>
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
        ''' The only Integer-typed element. It is paired with its flag like the Short and SByte
        ''' ones.
        ''' </summary>
        Private k154SeqAtuField As Integer
        
        Private k154SeqAtuFieldSpecified As Boolean
        
        Private k154ServBcaField As String
        
        Private k154ServBincoField As String
        
        Private k154ServicoField As String
        
        ''' <summary>
        ''' Written as one listaHabServicoCriterio element per item directly inside this record. A
        ''' Nothing array and an empty array both produce no elements.
        ''' </summary>
        Private listaHabServicoCriterioField() As habServicoCriterioED
        
        ''' <summary>
        ''' Same repeated-element layout as listaHabServicoCriterio, using the element name
        ''' listaRenach.
        ''' </summary>
        Private listaRenachField() As habRenachED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                ' Raised after the field is written, so a handler that reads ajuda back sees the
                ' new value. It fires even when the new value equals the old one.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("codHabServicoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property codHabServicoList() As System.Nullable(Of Short)()
            Get
                ' Returns the stored array itself. Changing one of its items in place does not go
                ' through the setter, so no PropertyChanged is raised.
                Return Me.codHabServicoListField
            End Get
            Set
                ' The caller's array is kept as given, so later edits to it by the caller show up
                ' here without any notification.
                Me.codHabServicoListField = value
                Me.RaisePropertyChanged("codHabServicoList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning a sessionED replaces the reference only. Changes made inside that
                ' object raise nothing on this record.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k154Ativo() As SByte
            Get
                Return Me.k154AtivoField
            End Get
            Set
                ' Assigning a value here does not touch k154AtivoSpecified. A caller that sets
                ' only this property sends no k154Ativo element.
                Me.k154AtivoField = value
                Me.RaisePropertyChanged("k154Ativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k154AtivoSpecified() As Boolean
            Get
                Return Me.k154AtivoFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag itself out of the XML. Its own change notification uses
                ' the name "k154AtivoSpecified", separate from the value's.
                Me.k154AtivoFieldSpecified = value
                Me.RaisePropertyChanged("k154AtivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k154CodServ() As Short
            Get
                Return Me.k154CodServField
            End Get
            Set
                ' Example: k154CodServ = 12 with k154CodServSpecified still False writes nothing
                ' for element 5. After also setting the flag to True, the element is written with
                ' 12.
                Me.k154CodServField = value
                Me.RaisePropertyChanged("k154CodServ")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k154Desc() As String
            Get
                Return Me.k154DescField
            End Get
            Set
                ' No Specified flag exists for this element. Nothing leaves it out of the XML,
                ' while an empty string is still written as an empty element.
                Me.k154DescField = value
                Me.RaisePropertyChanged("k154Desc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k154Ordem() As Short
            Get
                Return Me.k154OrdemField
            End Get
            Set
                ' Order 9 fixes where k154Ordem sits among its siblings. Renumbering any Order
                ' value changes the element sequence this class writes and expects.
                Me.k154OrdemField = value
                Me.RaisePropertyChanged("k154Ordem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k154PrazoCedenc() As Short
            Get
                Return Me.k154PrazoCedencField
            End Get
            Set
                ' Like every Short element, the value only reaches the XML if
                ' k154PrazoCedencSpecified is also True.
                Me.k154PrazoCedencField = value
                Me.RaisePropertyChanged("k154PrazoCedenc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k154QtdItemAberto() As Short
            Get
                Return Me.k154QtdItemAbertoField
            End Get
            Set
                ' k154QtdItemAberto and k154QtdItem are independent fields. Nothing here relates
                ' one to the other.
                Me.k154QtdItemAbertoField = value
                Me.RaisePropertyChanged("k154QtdItemAberto")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k154SeqAtu() As Integer
            Get
                Return Me.k154SeqAtuField
            End Get
            Set
                ' Setting k154SeqAtu = 0 with the flag True writes a 0 element. With the flag
                ' False the element is absent, although the stored value is the same 0.
                Me.k154SeqAtuField = value
                Me.RaisePropertyChanged("k154SeqAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k154ServBinco() As String
            Get
                Return Me.k154ServBincoField
            End Get
            Set
                ' The three k154Serv... strings are stored and raised independently, each under
                ' its own property name.
                Me.k154ServBincoField = value
                Me.RaisePropertyChanged("k154ServBinco")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaHabServicoCriterio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property listaHabServicoCriterio() As habServicoCriterioED()
            Get
                Return Me.listaHabServicoCriterioField
            End Get
            Set
                ' Replaces the whole array reference and raises one notification for the list as a
                ' whole, not one per item.
                Me.listaHabServicoCriterioField = value
                Me.RaisePropertyChanged("listaHabServicoCriterio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaRenach", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property listaRenach() As habRenachED()
            Get
                Return Me.listaRenachField
            End Get
            Set
                ' As with the other arrays, XmlSerializer fills this from repeated listaRenach
                ' elements, and nil items are allowed because IsNullable is True.
                Me.listaRenachField = value
                Me.RaisePropertyChanged("listaRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. VB stores the subscribed handlers in the hidden
        ''' PropertyChangedEvent field read by RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means the Nothing test and the call use the
            ' same handler list. A handler removed between the two steps therefore cannot leave
            ' the call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method simply does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender, plus the name string supplied by the setter. Handlers match
                ' on that exact name, including the "Specified" suffix for the flag properties.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
