' Defines the data classes that the XML serializer writes to and reads from the child elements of
' service messages, each value kept in a private field behind a public property. Every property
' setter stores the value and then raises PropertyChanged with the property's own name, so bound
' views or listeners see each assignment. regiaoED carries the main record: its integer, Boolean
' and Date values each pair with an XmlIgnore'd Specified flag that decides whether the element is
' written, and it holds three repeated-element arrays of related records. listaPorRegiaoMunicipio
' and inclui hold arguments named arg0 and arg1, incluiResponse holds one equipeED under a return
' element, and excluiListaResponse holds no data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace EquipeWS

    ''' <summary>
    ''' Serialized properties carry Order values 0 to 13, which fix the sequence of child elements
    ''' on write and on read. Once Order is used on one serialized member, the serializer requires
    ''' it on all of them, so a new property needs its own Order or the type fails to serialize; the
    ''' XmlIgnore'd Specified flags are exempt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class regiaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0, which cannot be told apart from a received 0 without also checking
        ''' anoReferenciaFieldSpecified.
        ''' </summary>
        Private anoReferenciaField As Integer

        ''' <summary>
        ''' False on a new instance, so anoReferencia is left out of the XML even when its field
        ''' holds a value; the serializer sets this True when it reads the element.
        ''' </summary>
        Private anoReferenciaFieldSpecified As Boolean

        Private anoRegiaoField As Integer

        Private anoRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' False is both the default and a real value, so only cargaRegiaoFieldSpecified tells an
        ''' absent element from an explicit false.
        ''' </summary>
        Private cargaRegiaoField As Boolean

        Private cargaRegiaoFieldSpecified As Boolean

        Private codMunicSedeField As Integer

        Private codMunicSedeFieldSpecified As Boolean

        Private codRegiaoField As Integer

        Private codRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed members like this have no Specified flag; the serializer omits the
        ''' element when the field is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Nothing string is omitted, while an empty string is written as an empty element, so
        ''' the receiver can tell the two apart.
        ''' </summary>
        Private descricaoField As String

        ''' <summary>
        ''' Defaults to DateTime.MinValue and is written as an xs:dateTime value only while
        ''' hsDeslocDentroRegiaoFieldSpecified is True.
        ''' </summary>
        Private hsDeslocDentroRegiaoField As Date

        Private hsDeslocDentroRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' The getter hands out this array itself, so changing an item in place raises no
        ''' PropertyChanged; only assigning a new array does.
        ''' </summary>
        Private municipioRegiaoEquipeListaField() As municipioRegiaoEquipeED

        Private municipiosDesassociadosField() As municipioRegiaoEquipeED

        Private nomeMunicSedeECodRegiaoField As String

        Private nroDistanciaKmPoaField As Integer

        Private nroDistanciaKmPoaFieldSpecified As Boolean

        Private nroIntRegiaoField As Integer

        Private nroIntRegiaoFieldSpecified As Boolean

        Private regiaoMunicipioListField() As regiaoMunicipioED

        ''' <summary>
        ''' Setting this value alone does not put it in the XML; callers must also set
        ''' anoReferenciaSpecified to True, in either order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoReferencia() As Integer
            Get
                Return Me.anoReferenciaField
            End Get
            Set(ByVal value As Integer)
                Me.anoReferenciaField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners may see repeated notifications.
                Me.RaisePropertyChanged("anoReferencia")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; instead the serializer finds it by the
        ''' memberSpecified naming pattern, reads it to decide whether anoReferencia is written, and
        ''' sets it when deserializing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoReferenciaSpecified() As Boolean
            Get
                Return Me.anoReferenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoReferenciaFieldSpecified = value
                Me.RaisePropertyChanged("anoReferenciaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set(ByVal value As Integer)
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: cargaRegiao = False with cargaRegiaoSpecified = True writes the element with
        ''' the text false, while the same value with the flag False writes nothing and the receiver
        ''' gets no value at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cargaRegiao() As Boolean
            Get
                Return Me.cargaRegiaoField
            End Get
            Set(ByVal value As Boolean)
                Me.cargaRegiaoField = value
                Me.RaisePropertyChanged("cargaRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cargaRegiaoSpecified() As Boolean
            Get
                Return Me.cargaRegiaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cargaRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("cargaRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pairing as anoReferencia: assigning 0 with codMunicSedeSpecified
        ''' left False sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicSede() As Integer
            Get
                Return Me.codMunicSedeField
            End Get
            Set(ByVal value As Integer)
                Me.codMunicSedeField = value
                Me.RaisePropertyChanged("codMunicSede")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSedeSpecified() As Boolean
            Get
                Return Me.codMunicSedeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicSedeFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSedeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codRegiao() As Integer
            Get
                Return Me.codRegiaoField
            End Get
            Set(ByVal value As Integer)
                Me.codRegiaoField = value
                Me.RaisePropertyChanged("codRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegiaoSpecified() As Boolean
            Get
                Return Me.codRegiaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The nested sessionED becomes its own child element at position 5, with its members
        ''' serialized by that type's own rules; when Nothing, the element is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Only the Date is serialized. A value assigned here stays out of the message until
        ''' hsDeslocDentroRegiaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property hsDeslocDentroRegiao() As Date
            Get
                Return Me.hsDeslocDentroRegiaoField
            End Get
            Set(ByVal value As Date)
                Me.hsDeslocDentroRegiaoField = value
                Me.RaisePropertyChanged("hsDeslocDentroRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hsDeslocDentroRegiaoSpecified() As Boolean
            Get
                Return Me.hsDeslocDentroRegiaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hsDeslocDentroRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("hsDeslocDentroRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Because XmlElement sits on an array, each item becomes its own repeated
        ''' municipioRegiaoEquipeLista element with no wrapping element. IsNullable True writes a
        ''' Nothing item as an element marked xsi:nil, and a Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("municipioRegiaoEquipeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property municipioRegiaoEquipeLista() As municipioRegiaoEquipeED()
            Get
                Return Me.municipioRegiaoEquipeListaField
            End Get
            Set(ByVal value() As municipioRegiaoEquipeED)
                Me.municipioRegiaoEquipeListaField = value
                Me.RaisePropertyChanged("municipioRegiaoEquipeLista")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same item type and repeated-element layout as municipioRegiaoEquipeLista, so
        ''' the two lists are told apart only by element name and position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("municipiosDesassociados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property municipiosDesassociados() As municipioRegiaoEquipeED()
            Get
                Return Me.municipiosDesassociadosField
            End Get
            Set(ByVal value() As municipioRegiaoEquipeED)
                Me.municipiosDesassociadosField = value
                Me.RaisePropertyChanged("municipiosDesassociados")
            End Set
        End Property

        ''' <summary>
        ''' Reference-typed like descricao, so it is written only when not Nothing; no flag governs
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeMunicSedeECodRegiao() As String
            Get
                Return Me.nomeMunicSedeECodRegiaoField
            End Get
            Set(ByVal value As String)
                Me.nomeMunicSedeECodRegiaoField = value
                Me.RaisePropertyChanged("nomeMunicSedeECodRegiao")
            End Set
        End Property

        ''' <summary>
        ''' Example: nroDistanciaKmPoa = 120 with nroDistanciaKmPoaSpecified False writes no
        ''' element, and the receiver sees no value rather than 120.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroDistanciaKmPoa() As Integer
            Get
                Return Me.nroDistanciaKmPoaField
            End Get
            Set(ByVal value As Integer)
                Me.nroDistanciaKmPoaField = value
                Me.RaisePropertyChanged("nroDistanciaKmPoa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroDistanciaKmPoaSpecified() As Boolean
            Get
                Return Me.nroDistanciaKmPoaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroDistanciaKmPoaFieldSpecified = value
                Me.RaisePropertyChanged("nroDistanciaKmPoaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Also written as repeated regiaoMunicipioList elements with no wrapper, last in the
        ''' sequence at Order 13.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("regiaoMunicipioList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property regiaoMunicipioList() As regiaoMunicipioED()
            Get
                Return Me.regiaoMunicipioListField
            End Get
            Set(ByVal value() As regiaoMunicipioED)
                Me.regiaoMunicipioListField = value
                Me.RaisePropertyChanged("regiaoMunicipioList")
            End Set
        End Property

        ''' <summary>
        ''' Declared through the interface so data-binding code can find it. Handlers run
        ''' synchronously on the thread that assigns the property; the serializer also goes through
        ''' the setters, but a freshly read object has no handlers yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed;
        ''' being Protected, derived classes can raise it for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds two arguments, written as arg0 then arg1 children. Both are reference types with no
    ''' Specified flag, so a Nothing argument is simply left out of the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaPorRegiaoMunicipio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a whole regiaoED, so all of its flag and array rules apply inside the arg0
        ''' element.
        ''' </summary>
        Private arg0Field As regiaoED

        Private arg1Field As municipioRegiaoEquipeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As regiaoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As regiaoED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As municipioRegiaoEquipeED
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As municipioRegiaoEquipeED)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a single equipeED element named return. A Nothing value leaves the element empty of
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As equipeED

        ''' <summary>
        ''' The name is bracketed because Return is a Visual Basic keyword; the serializer still
        ''' uses the plain name return for the element, matching the string passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equipeED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As equipeED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one equipeED as arg0; like the other wrappers it has no Specified flags, so only a
    ''' Nothing value drops the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As equipeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As equipeED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, so it serializes as an empty element, and on reading, the serializer
    ''' ignores any child content it finds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Kept to satisfy INotifyPropertyChanged, matching the other classes here, so all of them
        ''' can be bound the same way.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
