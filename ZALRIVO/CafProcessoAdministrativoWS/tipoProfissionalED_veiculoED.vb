' Defines four data classes that the .NET XmlSerializer maps to and from XML elements in one fixed
' XML namespace: tipoProfissionalED, atividadeProfissionalED, telefoneED and veiculoED. Each
' public property stores into its own private field and then raises PropertyChanged, so bound
' views see every assignment, including those made while the serializer fills a new object.
' Properties of value type come in pairs with a Boolean XxxSpecified property that the serializer
' reads to decide whether the element is written at all. tipoProfissionalED holds an
' atividadeProfissionalED, and all four classes carry a sessionED under dadosSessao.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS

    ''' <summary>
    ''' The XmlType attribute puts this type in the shared XML namespace, and Serializable also
    ''' allows binary serialization of the private fields. DebuggerStepThrough makes the debugger
    ''' skip over these accessors when stepping. The class has no logic beyond storing values and
    ''' announcing changes, so any rule on a value's content must live in the code that fills or
    ''' reads the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class tipoProfissionalED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nested object written as a child element with its own dadosSessao, k208Nome and
        ''' k208TpProfis. Nothing is written when the reference is Nothing, and on read it is
        ''' created only if that element appears.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED

        ''' <summary>
        ''' Reference-typed, so it has no Specified flag: a Nothing value simply leaves the
        ''' dadosSessao element out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String elements need no companion flag. Nothing omits the element, while an empty string
        ''' writes an empty element, so the two states stay distinct in the XML.
        ''' </summary>
        Private k206CodClienteField As String

        Private k206DocIdentField As String

        Private k206NomeField As String

        ''' <summary>
        ''' Integer value with a separate presence flag. The value alone cannot express "absent",
        ''' because 0 is both the default and a legal number.
        ''' </summary>
        Private k206SamdHomolField As Integer

        ''' <summary>
        ''' Read only through k206SamdHomolSpecified. While False, the serializer drops
        ''' k206SamdHomol from the output whatever its value.
        ''' </summary>
        Private k206SamdHomolFieldSpecified As Boolean

        Private k206SamdVenField As Integer

        Private k206SamdVenFieldSpecified As Boolean

        Private k206SamdVenGadField As Integer

        Private k206SamdVenGadFieldSpecified As Boolean

        ''' <summary>
        ''' SByte takes only -128 to 127. An incoming element such as 200 will not fit and fails on
        ''' deserialization instead of being clipped.
        ''' </summary>
        Private k206SituacaoField As SByte

        Private k206SituacaoFieldSpecified As Boolean

        Private k206StatusField As SByte

        Private k206StatusFieldSpecified As Boolean

        ''' <summary>
        ''' Short takes -32768 to 32767, a wider range than the SByte fields but narrower than the
        ''' Integer ones.
        ''' </summary>
        Private k206TpProfisField As Short

        Private k206TpProfisFieldSpecified As Boolean

        Private k206UfDocIdentField As String

        ''' <summary>
        ''' Order fixes the element sequence: once any element in a type has an Order, all of them
        ''' must, and the serializer writes and expects the elements in ascending Order. Unqualified
        ''' form writes child elements without the type's namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                Return Me.atividadeProfissionalEDField
            End Get
            Set(ByVal value As atividadeProfissionalED)
                ' The field is stored before the event is raised, so a handler that reads the
                ' property back already sees the new value.
                Me.atividadeProfissionalEDField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' Handlers that trigger costly work should compare values themselves.
                Me.RaisePropertyChanged("atividadeProfissionalED")
            End Set
        End Property

        ''' <summary>
        ''' dadosSessao is second here (Order 1) but first in the other three classes, so the same
        ''' element sits at a different position per type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Order 2. Leaving it Nothing omits the element, while String.Empty writes an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set(ByVal value As String)
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property

        ''' <summary>
        ''' The text is passed through as-is; no trimming or format check happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                Return Me.k206DocIdentField
            End Get
            Set(ByVal value As String)
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k206Nome() As String
            Get
                Return Me.k206NomeField
            End Get
            Set(ByVal value As String)
                Me.k206NomeField = value
                Me.RaisePropertyChanged("k206Nome")
            End Set
        End Property

        ''' <summary>
        ''' Setting this alone does not make it appear in the XML. For example, assigning 20 with
        ''' k206SamdHomolSpecified still False writes nothing; both must be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set(ByVal value As Integer)
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. By the serializer's XxxSpecified naming
        ''' convention, the flag controls output of k206SamdHomol and is set to True on read when
        ''' that element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdHomolSpecified() As Boolean
            Get
                Return Me.k206SamdHomolFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The flag and the value are independent. Clearing the flag keeps the stored
                ' number but hides it from serialization, and setting the flag raises its own
                ' notification under the Specified name.
                Me.k206SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdHomolSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag scheme as k206SamdHomol, at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set(ByVal value As Integer)
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for k206SamdVen to be sent. After deserialization, False means the element
        ''' was absent, not that it was zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenSpecified() As Boolean
            Get
                Return Me.k206SamdVenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k206SamdVenFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7, paired with k206SamdVenGadSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set(ByVal value As Integer)
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property

        ''' <summary>
        ''' Controls the presence of k206SamdVenGad in the XML. It is never derived from the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An SByte element. Assigning from a wider type under Option Strict Off narrows implicitly
        ''' and throws OverflowException outside -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                Return Me.k206SituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property

        ''' <summary>
        ''' When False, k206Situacao is left out of the XML; a stored 0 then is indistinguishable
        ''' from "never set" on the receiving side.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A second SByte code beside k206Situacao, with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                Return Me.k206StatusField
            End Get
            Set(ByVal value As SByte)
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k206Status. Callers must set it to True explicitly, even for a nonzero
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206StatusSpecified() As Boolean
            Get
                Return Me.k206StatusFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k206StatusFieldSpecified = value
                Me.RaisePropertyChanged("k206StatusSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 10. Its counterpart in atividadeProfissionalED is k208TpProfis,
        ''' but nothing here keeps the two values in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                Return Me.k206TpProfisField
            End Get
            Set(ByVal value As Short)
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k206TpProfis, handled the same way as the other Specified properties.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206TpProfisSpecified() As Boolean
            Get
                Return Me.k206TpProfisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k206TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k206TpProfisSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 11). A new element must take the next Order number, or reuse and
        ''' shift others, to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                Return Me.k206UfDocIdentField
            End Get
            Set(ByVal value As String)
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property

        ''' <summary>
        ''' Raised from RaisePropertyChanged only. Handlers attached after deserialization miss the
        ''' notifications sent while the object was being filled.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived types can announce their own properties. RaiseEvent does nothing
        ''' when no handler is attached, so setters need no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed is a literal string. Renaming a property without updating its string
            ' leaves listeners watching a name that no longer fires.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Small nested type holding a session object, a name and one Short code. Like the other
    ''' classes here, it keeps no rules between its fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class atividadeProfissionalED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Order 0 here. A Nothing reference omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String element, omitted when Nothing.
        ''' </summary>
        Private k208NomeField As String

        ''' <summary>
        ''' Value-type field paired with k208TpProfisFieldSpecified, which decides whether it is
        ''' serialized.
        ''' </summary>
        Private k208TpProfisField As Short

        Private k208TpProfisFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set(ByVal value As String)
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 and the last element of this type. It is written only while
        ''' k208TpProfisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set(ByVal value As Short)
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this out of the XML. On read it becomes True when k208TpProfis is
        ''' present, so False afterwards means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Copy of the same notifier used by the other classes; each class raises only its own
        ''' PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Telephone-style record in which every field except k193Seq is a string. It therefore has a
    ''' single presence flag, for that Short sequence value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class telefoneED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' String element. Nothing omits it.
        ''' </summary>
        Private k193CodEmpresaField As String

        ''' <summary>
        ''' Kept as text, so content such as "011" survives unchanged, whereas a numeric type would
        ''' read it back as 11.
        ''' </summary>
        Private k193DddField As String

        Private k193NroFoneField As String

        ''' <summary>
        ''' Text element. An empty string is written as an empty element, unlike Nothing, which
        ''' omits it.
        ''' </summary>
        Private k193NroRamalField As String

        ''' <summary>
        ''' Only value-type field in telefoneED. Its presence in the XML is governed by
        ''' k193SeqFieldSpecified.
        ''' </summary>
        Private k193SeqField As Short

        Private k193SeqFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k193CodEmpresa() As String
            Get
                Return Me.k193CodEmpresaField
            End Get
            Set(ByVal value As String)
                Me.k193CodEmpresaField = value
                Me.RaisePropertyChanged("k193CodEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k193Ddd() As String
            Get
                Return Me.k193DddField
            End Get
            Set(ByVal value As String)
                Me.k193DddField = value
                Me.RaisePropertyChanged("k193Ddd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k193NroFone() As String
            Get
                Return Me.k193NroFoneField
            End Get
            Set(ByVal value As String)
                Me.k193NroFoneField = value
                Me.RaisePropertyChanged("k193NroFone")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k193NroRamal() As String
            Get
                Return Me.k193NroRamalField
            End Get
            Set(ByVal value As String)
                Me.k193NroRamalField = value
                Me.RaisePropertyChanged("k193NroRamal")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 5. A value outside -32768 to 32767 in incoming XML fails
        ''' deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k193Seq() As Short
            Get
                Return Me.k193SeqField
            End Get
            Set(ByVal value As Short)
                Me.k193SeqField = value
                Me.RaisePropertyChanged("k193Seq")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True together with k193Seq, or the sequence value is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k193SeqSpecified() As Boolean
            Get
                Return Me.k193SeqFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k193SeqFieldSpecified = value
                Me.RaisePropertyChanged("k193SeqSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires with the exact property name passed by each setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Attributes are listed in a different order than on the other classes, which changes nothing.
    ''' The type has 24 elements at Order 0 to 23, and 13 of them are value types with XxxSpecified
    ''' flags.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class veiculoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Session reference at Order 0, omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Plain String element with no format check here.
        ''' </summary>
        Private ensinaCNHField As String

        ''' <summary>
        ''' Integer with presence flag. A year-like value such as 2015 is written only if
        ''' k230AnoFabSpecified is True.
        ''' </summary>
        Private k230AnoFabField As Integer

        Private k230AnoFabFieldSpecified As Boolean

        ''' <summary>
        ''' k230Categ2r and k230Categ4r are independent strings. Nothing here links them to each
        ''' other or to txtCategoria.
        ''' </summary>
        Private k230Categ2rField As String

        Private k230Categ4rField As String

        ''' <summary>
        ''' SByte code at Order 5, limited to -128 to 127.
        ''' </summary>
        Private k230CategVinField As SByte

        Private k230CategVinFieldSpecified As Boolean

        ''' <summary>
        ''' String element. Nothing here ties it to k206CodCliente in tipoProfissionalED.
        ''' </summary>
        Private k230CodClienteField As String

        ''' <summary>
        ''' Integer with flag. Without k230CodRecursoSpecified the element is dropped even when the
        ''' value is nonzero.
        ''' </summary>
        Private k230CodRecursoField As Integer

        Private k230CodRecursoFieldSpecified As Boolean

        ''' <summary>
        ''' Integer with flag. Negative values are accepted, because nothing here checks range
        ''' beyond Integer itself.
        ''' </summary>
        Private k230KmAtualField As Integer

        Private k230KmAtualFieldSpecified As Boolean

        Private k230MarcaField As String

        ''' <summary>
        ''' SByte with flag. As with the other SByte codes, 0 is sent only when its Specified flag
        ''' is True.
        ''' </summary>
        Private k230PendDoctoField As SByte

        Private k230PendDoctoFieldSpecified As Boolean

        Private k230PlacaField As String

        ''' <summary>
        ''' The five k230Samd* fields (Desvinc, Ipva, Licenc, Valid, Vinc) are Integers, each with
        ''' its own Specified flag, and each is serialized on its own.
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
        ''' SByte field with presence flag, serialized at Order 17.
        ''' </summary>
        Private k230SituacaoField As SByte

        Private k230SituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Free-text String elements at Order 18 and 19.
        ''' </summary>
        Private k230TpVeiculoField As String

        Private k230UfPlacaField As String

        ''' <summary>
        ''' Different from the vinculacao String field below. XML element names are case-sensitive
        ''' and differ by prefix, so k230Vinculacao and vinculacao are separate elements.
        ''' </summary>
        Private k230VinculacaoField As SByte

        Private k230VinculacaoFieldSpecified As Boolean

        ''' <summary>
        ''' String element at Order 21, independent of the category codes above.
        ''' </summary>
        Private txtCategoriaField As String

        ''' <summary>
        ''' Integer with flag, the only value-type field without the k230 prefix besides nothing
        ''' else here; it follows the same Specified rule.
        ''' </summary>
        Private vencimentoLicenciamentoField As Integer

        Private vencimentoLicenciamentoFieldSpecified As Boolean

        ''' <summary>
        ''' String at Order 23, the last element of veiculoED.
        ''' </summary>
        Private vinculacaoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ensinaCNH() As String
            Get
                Return Me.ensinaCNHField
            End Get
            Set(ByVal value As String)
                Me.ensinaCNHField = value
                Me.RaisePropertyChanged("ensinaCNH")
            End Set
        End Property

        ''' <summary>
        ''' Writing 2015 here without also setting k230AnoFabSpecified to True produces XML with no
        ''' k230AnoFab element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k230AnoFab() As Integer
            Get
                Return Me.k230AnoFabField
            End Get
            Set(ByVal value As Integer)
                Me.k230AnoFabField = value
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property

        ''' <summary>
        ''' Flag for k230AnoFab, excluded from the XML by XmlIgnore and set by the serializer when
        ''' the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230AnoFabSpecified() As Boolean
            Get
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230AnoFabFieldSpecified = value
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k230Categ2r() As String
            Get
                Return Me.k230Categ2rField
            End Get
            Set(ByVal value As String)
                Me.k230Categ2rField = value
                Me.RaisePropertyChanged("k230Categ2r")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k230Categ4r() As String
            Get
                Return Me.k230Categ4rField
            End Get
            Set(ByVal value As String)
                Me.k230Categ4rField = value
                Me.RaisePropertyChanged("k230Categ4r")
            End Set
        End Property

        ''' <summary>
        ''' SByte element. Out-of-range input text fails on read rather than wrapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k230CategVin() As SByte
            Get
                Return Me.k230CategVinField
            End Get
            Set(ByVal value As SByte)
                Me.k230CategVinField = value
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CategVinSpecified() As Boolean
            Get
                Return Me.k230CategVinFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230CategVinFieldSpecified = value
                Me.RaisePropertyChanged("k230CategVinSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k230CodCliente() As String
            Get
                Return Me.k230CodClienteField
            End Get
            Set(ByVal value As String)
                Me.k230CodClienteField = value
                Me.RaisePropertyChanged("k230CodCliente")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 7, sent only with k230CodRecursoSpecified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k230CodRecurso() As Integer
            Get
                Return Me.k230CodRecursoField
            End Get
            Set(ByVal value As Integer)
                Me.k230CodRecursoField = value
                Me.RaisePropertyChanged("k230CodRecurso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CodRecursoSpecified() As Boolean
            Get
                Return Me.k230CodRecursoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230CodRecursoFieldSpecified = value
                Me.RaisePropertyChanged("k230CodRecursoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A stored value of 0 with the flag True is written as 0. With the flag False, nothing is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k230KmAtual() As Integer
            Get
                Return Me.k230KmAtualField
            End Get
            Set(ByVal value As Integer)
                Me.k230KmAtualField = value
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230KmAtualSpecified() As Boolean
            Get
                Return Me.k230KmAtualFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230KmAtualFieldSpecified = value
                Me.RaisePropertyChanged("k230KmAtualSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k230Marca() As String
            Get
                Return Me.k230MarcaField
            End Get
            Set(ByVal value As String)
                Me.k230MarcaField = value
                Me.RaisePropertyChanged("k230Marca")
            End Set
        End Property

        ''' <summary>
        ''' SByte element at Order 10, paired with k230PendDoctoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set(ByVal value As SByte)
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230PendDoctoSpecified() As Boolean
            Get
                Return Me.k230PendDoctoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230PendDoctoFieldSpecified = value
                Me.RaisePropertyChanged("k230PendDoctoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String at Order 11. Nothing omits it, and no format is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set(ByVal value As String)
                Me.k230PlacaField = value
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property

        ''' <summary>
        ''' First of the five k230Samd* Integer elements (Orders 12 to 16). Each needs its own flag
        ''' set before it appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set(ByVal value As Integer)
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property

        ''' <summary>
        ''' Controls only k230SamdDesvinc. The sibling k230Samd* flags are set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdDesvincSpecified() As Boolean
            Get
                Return Me.k230SamdDesvincFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SamdDesvincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdDesvincSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13, sent only with k230SamdIpvaSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k230SamdIpva() As Integer
            Get
                Return Me.k230SamdIpvaField
            End Get
            Set(ByVal value As Integer)
                Me.k230SamdIpvaField = value
                Me.RaisePropertyChanged("k230SamdIpva")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdIpvaSpecified() As Boolean
            Get
                Return Me.k230SamdIpvaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SamdIpvaFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdIpvaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 14, governed by k230SamdLicencSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k230SamdLicenc() As Integer
            Get
                Return Me.k230SamdLicencField
            End Get
            Set(ByVal value As Integer)
                Me.k230SamdLicencField = value
                Me.RaisePropertyChanged("k230SamdLicenc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdLicencSpecified() As Boolean
            Get
                Return Me.k230SamdLicencFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SamdLicencFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdLicencSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 15, governed by k230SamdValidSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k230SamdValid() As Integer
            Get
                Return Me.k230SamdValidField
            End Get
            Set(ByVal value As Integer)
                Me.k230SamdValidField = value
                Me.RaisePropertyChanged("k230SamdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdValidSpecified() As Boolean
            Get
                Return Me.k230SamdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 16, governed by k230SamdVincSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k230SamdVinc() As Integer
            Get
                Return Me.k230SamdVincField
            End Get
            Set(ByVal value As Integer)
                Me.k230SamdVincField = value
                Me.RaisePropertyChanged("k230SamdVinc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdVincSpecified() As Boolean
            Get
                Return Me.k230SamdVincFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SamdVincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdVincSpecified")
            End Set
        End Property

        ''' <summary>
        ''' SByte at Order 17, governed by k230SituacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.k230SituacaoField = value
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SituacaoSpecified() As Boolean
            Get
                Return Me.k230SituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230SituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Plain String at Order 18. Note that it is a string code, unlike the numeric
        ''' k206TpProfis.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set(ByVal value As String)
                Me.k230TpVeiculoField = value
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set(ByVal value As String)
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property

        ''' <summary>
        ''' SByte code at Order 20. The String property vinculacao at Order 23 is a separate
        ''' element, and neither is updated when the other changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set(ByVal value As SByte)
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for k230Vinculacao only. It has no effect on the vinculacao string.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230VinculacaoSpecified() As Boolean
            Get
                Return Me.k230VinculacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k230VinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230VinculacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Text element at Order 21, never computed from k230Categ2r, k230Categ4r or k230CategVin
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set(ByVal value As String)
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property

        ''' <summary>
        ''' Integer with flag at Order 22. It is stored separately from k230SamdLicenc, and the
        ''' class does not keep the two equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set(ByVal value As Integer)
                Me.vencimentoLicenciamentoField = value
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for vencimentoLicenciamento, set on read when the element exists.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vencimentoLicenciamentoSpecified() As Boolean
            Get
                Return Me.vencimentoLicenciamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vencimentoLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("vencimentoLicenciamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 23). New elements for this type would start at Order 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set(ByVal value As String)
                Me.vinculacaoField = value
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as the other three classes. Specified flags notify under
        ''' their own names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises with the caller's literal name. Passing Nothing or an empty name would be passed
        ''' to handlers unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
