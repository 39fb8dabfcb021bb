' Holds one record as a plain data object that XmlSerializer turns into XML elements and back, and
' it notifies listeners whenever any property is assigned. Each property stores its value in a
' private field, and every setter then calls RaisePropertyChanged with that property's name.
' Value-type members come in pairs: the value and a Boolean Specified flag, which XmlSerializer
' reads to decide whether the element is written at all. Strings, the nested sessionED object and
' the three arrays have no flag, so Nothing is what marks them absent. Callers must set both parts
' of a pair for a value to reach the XML.
Option Strict On
Option Explicit On

Imports System

Namespace CredenciadoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the class in the code editor instead of a designer; the
    ''' XmlType namespace is the one the class is matched against when it appears as an XML type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class habServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' Each entry is a Nullable(Of Short), so single items in the list can be Nothing as well
        ''' as the whole array.
        ''' </summary>
        Private codHabServicoListField() As System.Nullable(Of Short)
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' SByte holds only -128 to 127; under Option Strict an Integer must be converted
        ''' explicitly, and CSByte throws OverflowException outside that range.
        ''' </summary>
        Private k154AtivoField As SByte
        
        ''' <summary>
        ''' Starts as False, so a newly created object writes no k154Ativo element until a caller
        ''' sets this flag to True.
        ''' </summary>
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
        
        Private k154OrdemField As Short
        
        Private k154OrdemFieldSpecified As Boolean
        
        Private k154PrazoCedencField As Short
        
        Private k154PrazoCedencFieldSpecified As Boolean
        
        Private k154QtdItemField As Short
        
        Private k154QtdItemFieldSpecified As Boolean
        
        Private k154QtdItemAbertoField As Short
        
        Private k154QtdItemAbertoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the only Integer member; the other numeric members are Short or SByte, so they
        ''' accept smaller ranges.
        ''' </summary>
        Private k154SeqAtuField As Integer
        
        Private k154SeqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no Specified flag: a Nothing string is simply left out of the XML, while an
        ''' empty string is written as an empty element.
        ''' </summary>
        Private k154ServBcaField As String
        
        Private k154ServBincoField As String
        
        Private k154ServicoField As String
        
        ''' <summary>
        ''' Both arrays serialize as repeated sibling elements with no wrapper element, because
        ''' their XmlElement attributes name the item element directly.
        ''' </summary>
        Private listaHabServicoCriterioField() As habServicoCriterioED
        
        Private listaRenachField() As habRenachED
        
        ''' <summary>
        ''' The Order values (0 to 18) fix the sequence of child elements on output, and
        ''' XmlSerializer requires every serialized member to carry an Order once any member does,
        ''' so a new property needs the next number.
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
        ''' Without a wrapper element, each array item is written as its own codHabServicoList
        ''' element; IsNullable makes a Nothing entry come out as an xsi:nil element, so the item's
        ''' position in the list is kept.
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
        ''' The nested object is written as a child element with its own properties inside it; when
        ''' it is Nothing the element is left out.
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
                Me.k154AtivoField = value
                Me.RaisePropertyChanged("k154Ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it on output to decide
        ''' whether to write k154Ativo, and on input sets it to True when the element is present.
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
        
        ''' <summary>
        ''' Setting k154AutAefs alone is not enough for output; k154AutAefsSpecified must also be
        ''' True, or the value stays local to the object.
        ''' </summary>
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
        ''' Reading k154CodServ when k154CodServSpecified is False returns 0, which cannot be told
        ''' apart from a real 0 without checking the flag.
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
        
        ''' <summary>
        ''' Example: after k154Ordem = 5 with k154OrdemSpecified still False, the XML has no
        ''' k154Ordem element. After reading XML that lacks the element, the property is 0 and the
        ''' flag is False.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pairing as the other Short members: the value goes out only while
        ''' k154PrazoCedencSpecified is True.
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
        ''' k154QtdItem and k154QtdItemAberto are separate fields with separate flags; nothing here
        ''' links or checks one against the other.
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
        ''' An Integer value that goes out only while k154SeqAtuSpecified is True.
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
        ''' The three string members that follow are written in Order 14, 15 and 16 whenever they
        ''' are not Nothing.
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
        ''' Each criterion becomes its own listaHabServicoCriterio element holding that object's
        ''' members; a Nothing entry is written as xsi:nil because IsNullable is True.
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
        
        ''' <summary>
        ''' Same flat layout as listaHabServicoCriterio: one listaRenach element per array item, in
        ''' array order.
        ''' </summary>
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
        ''' VB keeps subscribers in a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after storing the new value, with no check that the value
        ''' changed, so assigning the same value again still raises the event. Assigning a value and
        ''' assigning its Specified flag raise two separate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot turn the invocation into a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this object, and the argument carries the property name exactly as
                ' the setter passed it, which listeners compare against.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
