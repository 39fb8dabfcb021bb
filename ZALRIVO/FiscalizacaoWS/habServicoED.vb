' Two XML-serializable data holders exchanged with a web service. habServicoED carries one service
' record: numeric flags and counts, several strings, session data, a nested habQtdServicoED, and
' arrays of criteria and habRenachED entries. habQtdServicoED carries a smaller set of flag, code
' and count values. Every property passes through to a private backing field, and every setter
' then calls RaisePropertyChanged, so listeners see each assignment. XmlSerializer writes and
' reads elements in the Order given on each property. Every numeric member has a paired
' ...Specified flag, which decides whether its element is written; neither setter touches the
' other, so callers must set both.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the fields, and DebuggerStepThrough makes the
    ''' debugger step over these accessors. XmlType puts the type in the service namespace, while
    ''' the Unqualified form on each element writes child elements without that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class habServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are meant to be changed only through their properties, because a direct
        ''' field assignment inside the class raises no PropertyChanged.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Elements are Nullable(Of Short), so the array can hold Nothing entries. With IsNullable
        ''' on the property, each such entry is written as an element marked xsi:nil rather than
        ''' skipped, so its position survives a round trip.
        ''' </summary>
        Private codHabServicoListField() As System.Nullable(Of Short)
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds a reference to a separate object. Edits made inside that object raise only its own
        ''' event, never this one.
        ''' </summary>
        Private habQtdServicoEDField As habQtdServicoED
        
        ''' <summary>
        ''' A value type can't be Nothing, so each numeric field pairs with a Specified flag. A 0
        ''' with the flag False means absent, while a 0 with the flag True is a real zero.
        ''' </summary>
        Private k154AtivoField As SByte
        
        Private k154AtivoFieldSpecified As Boolean
        
        Private k154AutAefsField As SByte
        
        Private k154AutAefsFieldSpecified As Boolean
        
        Private k154CodServField As Short
        
        Private k154CodServFieldSpecified As Boolean
        
        Private k154DescField As String
        
        Private k154IndEmissaoField As SByte
        
        Private k154IndEmissaoFieldSpecified As Boolean
        
        Private k154InternetField As SByte
        
        Private k154InternetFieldSpecified As Boolean
        
        Private k154PrazoCedencField As Short
        
        Private k154PrazoCedencFieldSpecified As Boolean
        
        Private k154QtdItemField As Short
        
        Private k154QtdItemFieldSpecified As Boolean
        
        Private k154QtdItemAbertoField As Short
        
        Private k154QtdItemAbertoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the only Integer member here; the others are SByte (-128 to 127) or Short
        ''' (-32768 to 32767). Converting a larger number into one of those raises OverflowException
        ''' when integer overflow checks are on.
        ''' </summary>
        Private k154SeqAtuField As Integer
        
        Private k154SeqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no Specified partner. XmlSerializer omits the element when the string is
        ''' Nothing but writes an empty element for an empty string.
        ''' </summary>
        Private k154ServBcaField As String
        
        Private k154ServicoField As String
        
        ''' <summary>
        ''' Both lists are plain arrays. Changing an item in place is not seen by any listener; only
        ''' assigning a new array through the setter raises PropertyChanged.
        ''' </summary>
        Private listaHabServicoCriterioField() As habServicoCriterioED
        
        Private listaRenachField() As habRenachED
        
        ''' <summary>
        ''' Once one member uses Order, XmlSerializer requires every serialized member to have one.
        ''' Any new element property therefore needs its own Order value, and values out of step
        ''' with the service's element sequence break reading and writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name means each array entry becomes a sibling codHabServicoList
        ''' element, with no wrapping list element.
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
        
        ''' <summary>
        ''' Replacing this reference raises this object's event. Changes made to the nested
        ''' habQtdServicoED raise only that object's own PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property habQtdServicoED() As habQtdServicoED
            Get
                Return Me.habQtdServicoEDField
            End Get
            Set
                Me.habQtdServicoEDField = value
                Me.RaisePropertyChanged("habQtdServicoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning here leaves k154AtivoSpecified as it was. For example, setting 1 while the
        ''' flag is False still notifies listeners, but no k154Ativo element is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k154Ativo() As SByte
            Get
                Return Me.k154AtivoField
            End Get
            Set
                Me.k154AtivoField = value
                Me.RaisePropertyChanged("k154Ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer still finds it by the Specified
        ''' name suffix, checks it before writing k154Ativo, and sets it True when that element
        ''' appears in the input.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' To send service code 12, set k154CodServ = 12 and k154CodServSpecified = True. After
        ''' reading XML without this element, k154CodServ reads 0 and the flag reads False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' The SByte type bounds this value to -128 through 127. As with every numeric member,
        ''' reading 0 alone can't tell whether the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        
        ''' <summary>
        ''' Short bounds this value to 32767. Whether it was sent is known only from
        ''' k154PrazoCedencSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' k154QtdItem and k154QtdItemAberto are set and flagged independently. Nothing here
        ''' enforces any relation between the two counts.
        ''' </summary>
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
        ''' Serialized with Order 13, between k154QtdItemAberto and k154ServBca. A reader that
        ''' reorders these elements breaks the fixed sequence.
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
        ''' Like the other strings, this value is written only when it is not Nothing.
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
        ''' Each habServicoCriterioED is written as its own listaHabServicoCriterio element. A
        ''' Nothing entry inside the array is written as a nil element because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaHabServicoCriterio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property listaHabServicoCriterio() As habServicoCriterioED()
            Get
                Return Me.listaHabServicoCriterioField
            End Get
            Set
                Me.listaHabServicoCriterioField = value
                Me.RaisePropertyChanged("listaHabServicoCriterio")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same repeated-element layout as listaHabServicoCriterio, with each
        ''' habRenachED written as a sibling listaRenach element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaRenach", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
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
        ''' A VB RaiseEvent with no subscribers does nothing, so setters work on objects no one
        ''' listens to, including objects XmlSerializer fills while reading.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after storing its field, so a handler reading the property gets
        ''' the new value. There is no equality check, so assigning the same value twice raises the
        ''' event twice. The name passed must match the property name exactly for binding to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A smaller record with the activity flag, service code, session, description and item counts.
    ''' It is carried inside habServicoED and follows the same setter and Specified rules, with its
    ''' own element order starting at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.example/")>  _
    Public Class habQtdServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each numeric field in this class is paired with a Specified flag, for the same
        ''' absent-versus-zero reason as in habServicoED.
        ''' </summary>
        Private ativoField As SByte
        
        Private ativoFieldSpecified As Boolean
        
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings and the session reference need no Specified flag, because Nothing already means
        ''' the element is omitted.
        ''' </summary>
        Private descField As String
        
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
        Private qtdItemAbertoField As Short
        
        Private qtdItemAbertoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Ordering restarts at 0 here because Order is counted per type. These numbers are
        ''' independent of those in habServicoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this True whenever ativo should be sent. After reading, it is True only if an ativo
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds its own session reference, separate from habServicoED.dadosSessao. Nothing here
        ''' keeps the two in step.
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
        Public Property desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
                Me.RaisePropertyChanged("desc")
            End Set
        End Property
        
        ''' <summary>
        ''' Writing the count alone does not serialize it. For example, qtdItem = 5 with
        ''' qtdItemSpecified False produces no qtdItem element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                Me.qtdItemField = value
                Me.RaisePropertyChanged("qtdItem")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this flag only when reading a qtdItem element. The qtdItem setter
        ''' never changes it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdItemSpecified() As Boolean
            Get
                Return Me.qtdItemFieldSpecified
            End Get
            Set
                Me.qtdItemFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property qtdItemAberto() As Short
            Get
                Return Me.qtdItemAbertoField
            End Get
            Set
                Me.qtdItemAbertoField = value
                Me.RaisePropertyChanged("qtdItemAberto")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False on output, qtdItemAberto is left out even if its field holds a
        ''' nonzero count.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdItemAbertoSpecified() As Boolean
            Get
                Return Me.qtdItemAbertoFieldSpecified
            End Get
            Set
                Me.qtdItemAbertoFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemAbertoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately from the event in habServicoED. Each object keeps its own subscriber
        ''' list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in this class after the field is stored. Assigning an unchanged
        ''' value still raises the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
