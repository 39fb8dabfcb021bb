' Declares the XML-serializable message types that XmlSerializer reads and writes for a
' team-related web service, all under one XML type namespace. The request wrappers (lista,
' alteraDescricaoEquipe, exclui) carry their inputs as ordered arg0/arg1 child elements. The
' Response types have no properties and map to empty elements. propriedadesLista nests inside
' lista, and regiaoMunicipioED and municipioRegiaoEquipeED are flat records whose Integer and
' Boolean elements are each gated by a companion Specified flag. Every property setter stores the
' value and then raises PropertyChanged, so UI bindings see each assignment, including those the
' serializer makes while reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace EquipeWS
    
    ''' <summary>
    ''' Bundles an ordem array with two integers so they travel as one nested element, which lista
    ''' sends as its second argument (arg1). Each property's Order value fixes where its child
    ''' element goes, so a new property needs the next Order number or the serializer rejects the
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class propriedadesLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, and a Nothing array writes no ordenacao elements. On
        ''' reading, the serializer builds the array from however many ordenacao siblings appear.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Has no Specified companion, so this element is always written and shows 0 when the
        ''' property was never set.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Like primeiro, this value is always written, so a caller cannot leave the element out. A
        ''' default object sends quantidade as 0.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the stored array reference itself, so replacing an item through it
                ' changes this object without raising PropertyChanged. Only assigning a whole new
                ' array notifies.
                Return Me.ordenacaoField
            End Get
            Set
                ' Without an array wrapper element, the items are written as repeated ordenacao
                ' siblings, and IsNullable makes a Nothing item appear as an xsi:nil element
                ' instead of being skipped.
                Me.ordenacaoField = value
                ' Raised after the field is written, so a handler that reads ordenacao already
                ' gets the new array.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                ' Deserialization goes through this setter too, so listeners see one notification
                ' per element read.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so plain serialization use needs
        ''' no handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can announce changes to properties they add. The name passed
        ''' must match the property name exactly for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as the sender, so one handler can serve several instances and tell them
            ' apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first, as element arg0, ahead of arg1, following the Order values on the two
        ''' properties.
        ''' </summary>
        Private arg0Field As equipeED
        
        ''' <summary>
        ''' Holds the propriedadesLista that is sent as arg1, after arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given, so later edits to that equipeED instance show up
                ' when this message is serialized.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' A propriedadesLista assigned here raises its own PropertyChanged events
                ' separately. Listeners on lista hear only when the whole arg1 object is replaced.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser rather than sharing a base class, so a
        ''' change to notification behaviour has to be repeated in every type here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as the raiser in propriedadesLista: the value is stored first, then this
        ''' fires with the property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraDescricaoEquipeResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no properties, so it always serializes to an empty element. Receiving one tells the
        ''' caller only that the call finished without a fault.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraDescricaoEquipe
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only element in this request, so the single arg0 value carries everything the call
        ''' needs.
        ''' </summary>
        Private arg0Field As equipeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 after serialization has started does not change XML that has
                ' already been written.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class substituiFiscalResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An empty element like the other Response types. Its presence alone marks a completed
        ''' call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries no result data, so any outcome details have to come from a fault rather than
        ''' from this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class exclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The sole argument of this request, written as arg0 in the same way as in
        ''' alteraDescricaoEquipe.
        ''' </summary>
        Private arg0Field As equipeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Raises arg0 the same way the other request wrappers do, so code that binds to
                ' either type can treat them alike.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class regiaoMunicipioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As a value type this holds 0 when unset, so 0 alone cannot mean "absent". The companion
        ''' Specified flag carries that meaning instead.
        ''' </summary>
        Private codMunicKgid32Field As Integer
        
        ''' <summary>
        ''' Gates the codMunicKgid32 element. With the value 15 and the flag False, no element is
        ''' written. With the value 0 and the flag True, the XML contains codMunicKgid32 with
        ''' content 0. When reading, the serializer sets the flag True whenever the element is
        ''' present.
        ''' </summary>
        Private codMunicKgid32FieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified companion, so whether its element appears is decided from the held
        ''' value itself rather than by a flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Follows the same value-plus-flag pattern as codMunicKgid32, and is written third by
        ''' Order.
        ''' </summary>
        Private nroIntRegiaoField As Integer
        
        ''' <summary>
        ''' Must be set True by the caller for nroIntRegiao to be sent, because assigning
        ''' nroIntRegiao never changes this flag.
        ''' </summary>
        Private nroIntRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element of the record (Order 3), optional through its own Specified flag.
        ''' </summary>
        Private nroIntRegiaoMunicipioField As Integer
        
        ''' <summary>
        ''' Left False by default, so a freshly built record sends only dadosSessao until some flags
        ''' are turned on.
        ''' </summary>
        Private nroIntRegiaoMunicipioFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunicKgid32() As Integer
            Get
                Return Me.codMunicKgid32Field
            End Get
            Set
                ' Leaves codMunicKgid32Specified untouched, so assigning a value alone does not
                ' make it appear in the XML.
                Me.codMunicKgid32Field = value
                Me.RaisePropertyChanged("codMunicKgid32")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicKgid32Specified() As Boolean
            Get
                Return Me.codMunicKgid32FieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML. The serializer finds it by the name
                ' pattern propertyName plus Specified, so renaming either one breaks the pairing.
                Me.codMunicKgid32FieldSpecified = value
                Me.RaisePropertyChanged("codMunicKgid32Specified")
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
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                ' Any Integer is accepted, and no range check happens here before the value is
                ' stored and announced.
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from nroIntRegiao, so a binding to the
                ' value does not refresh when only the flag changes.
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntRegiaoMunicipio() As Integer
            Get
                Return Me.nroIntRegiaoMunicipioField
            End Get
            Set
                ' Stored without validation, like every other setter in this file.
                Me.nroIntRegiaoMunicipioField = value
                Me.RaisePropertyChanged("nroIntRegiaoMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoMunicipioSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoMunicipioFieldSpecified
            End Get
            Set
                ' After deserialization this is True only if the incoming XML contained
                ' nroIntRegiaoMunicipio. Otherwise it stays at its default of False.
                Me.nroIntRegiaoMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoMunicipioSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Matches the raisers in the other types, with the field already updated when handlers
            ' run.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class municipioRegiaoEquipeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A String needs no Specified flag: Nothing leaves the element out, while an empty string
        ''' writes an empty element, so the two stay distinguishable.
        ''' </summary>
        Private codMunicENomeMunicField As String
        
        ''' <summary>
        ''' Optional through codMunicKgid32Specified, with the same rules as in regiaoMunicipioED,
        ''' although here it is the second element rather than the first.
        ''' </summary>
        Private codMunicKgid32Field As Integer
        
        Private codMunicKgid32FieldSpecified As Boolean
        
        ''' <summary>
        ''' Third element by Order. Like the one in regiaoMunicipioED, it has no Specified flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' False is both the default and a real answer, so the Specified flag below is what
        ''' separates "not sent" from "sent as False".
        ''' </summary>
        Private municipioFiscalizacaoAbertaField As Boolean
        
        ''' <summary>
        ''' Example: with municipioFiscalizacaoAberta False and this flag False, nothing is written.
        ''' Setting this flag True writes the element with the value false.
        ''' </summary>
        Private municipioFiscalizacaoAbertaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Boolean with the same two-field pattern. It is written as the fifth element.
        ''' </summary>
        Private municipioRegiaoEquipeField As Boolean
        
        ''' <summary>
        ''' When reading, this is set True only if the element was present. If it stays False,
        ''' municipioRegiaoEquipe holds just the default False.
        ''' </summary>
        Private municipioRegiaoEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional integer written sixth, gated by nroIntMunRegiaoEquSpecified.
        ''' </summary>
        Private nroIntMunRegiaoEquField As Integer
        
        ''' <summary>
        ''' A consumer should check this before trusting nroIntMunRegiaoEqu, since an absent element
        ''' and a sent 0 otherwise look identical.
        ''' </summary>
        Private nroIntMunRegiaoEquFieldSpecified As Boolean
        
        ''' <summary>
        ''' Final element (Order 6). It is optional through nroIntRegiaoEquipeSpecified.
        ''' </summary>
        Private nroIntRegiaoEquipeField As Integer
        
        ''' <summary>
        ''' Defaults to False like the other flags, so this element is omitted unless the caller
        ''' turns the flag on.
        ''' </summary>
        Private nroIntRegiaoEquipeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunicENomeMunic() As String
            Get
                Return Me.codMunicENomeMunicField
            End Get
            Set
                ' Stores Nothing as readily as a string, and that choice alone decides whether the
                ' element is written.
                Me.codMunicENomeMunicField = value
                Me.RaisePropertyChanged("codMunicENomeMunic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicKgid32() As Integer
            Get
                Return Me.codMunicKgid32Field
            End Get
            Set
                Me.codMunicKgid32Field = value
                Me.RaisePropertyChanged("codMunicKgid32")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicKgid32Specified() As Boolean
            Get
                Return Me.codMunicKgid32FieldSpecified
            End Get
            Set
                Me.codMunicKgid32FieldSpecified = value
                Me.RaisePropertyChanged("codMunicKgid32Specified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property municipioFiscalizacaoAberta() As Boolean
            Get
                Return Me.municipioFiscalizacaoAbertaField
            End Get
            Set
                ' Does not set municipioFiscalizacaoAbertaSpecified, so the caller has to set that
                ' flag as well for the value to be sent.
                Me.municipioFiscalizacaoAbertaField = value
                Me.RaisePropertyChanged("municipioFiscalizacaoAberta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property municipioFiscalizacaoAbertaSpecified() As Boolean
            Get
                Return Me.municipioFiscalizacaoAbertaFieldSpecified
            End Get
            Set
                Me.municipioFiscalizacaoAbertaFieldSpecified = value
                Me.RaisePropertyChanged("municipioFiscalizacaoAbertaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipioRegiaoEquipe() As Boolean
            Get
                Return Me.municipioRegiaoEquipeField
            End Get
            Set
                ' Raises a notification even when False is assigned over False.
                Me.municipioRegiaoEquipeField = value
                Me.RaisePropertyChanged("municipioRegiaoEquipe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property municipioRegiaoEquipeSpecified() As Boolean
            Get
                Return Me.municipioRegiaoEquipeFieldSpecified
            End Get
            Set
                Me.municipioRegiaoEquipeFieldSpecified = value
                Me.RaisePropertyChanged("municipioRegiaoEquipeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMunRegiaoEqu() As Integer
            Get
                Return Me.nroIntMunRegiaoEquField
            End Get
            Set
                ' The flag is left unchanged here, the same as in every value setter that has a
                ' Specified partner.
                Me.nroIntMunRegiaoEquField = value
                Me.RaisePropertyChanged("nroIntMunRegiaoEqu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMunRegiaoEquSpecified() As Boolean
            Get
                Return Me.nroIntMunRegiaoEquFieldSpecified
            End Get
            Set
                Me.nroIntMunRegiaoEquFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMunRegiaoEquSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntRegiaoEquipe() As Integer
            Get
                Return Me.nroIntRegiaoEquipeField
            End Get
            Set
                ' Accepts any Integer, with no check against other fields in the record.
                Me.nroIntRegiaoEquipeField = value
                Me.RaisePropertyChanged("nroIntRegiaoEquipe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoEquipeSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoEquipeFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag itself out of the XML. It only governs whether
                ' nroIntRegiaoEquipe is written.
                Me.nroIntRegiaoEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoEquipeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the thread that assigned the property, including the thread
            ' running deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
