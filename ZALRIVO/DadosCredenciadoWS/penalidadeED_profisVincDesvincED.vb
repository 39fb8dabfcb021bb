' Defines the XML and SOAP contract types used to exchange dadosCredenciadoED records with a
' remote service: two serializable record types, profisVincDesvincED and penalidadeED, whose
' properties map one to one onto XML elements, plus wrapped message types for the altera,
' consulta, exclui, inclui and lista operations. A caller fills a record, places it in the arg0
' member of a request message, and the service stack writes each member in its declared Order,
' reading the reply into the matching response type. A value-typed property is paired with a
' Specified flag, which XmlSerializer checks when writing and sets when reading, so a caller must
' set both. Every property setter raises PropertyChanged, so bound views refresh after each
' assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' Record with 16 serialized elements, Order 0 through 15: eight value-typed members with a
    ''' Specified flag and eight reference-typed members without one. XmlType gives the schema type
    ''' the service namespace. Serializable allows runtime serialization of the fields.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' keeps the class out of the visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class profisVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A sessionED reference that is Nothing until assigned; while it is Nothing, XmlSerializer
        ''' writes no dadosSessao element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private docIdentProfisField As String
        
        ''' <summary>
        ''' The default is 0, and 0 cannot be told apart from a real value, so
        ''' dthContratFieldSpecified records separately whether this value goes on the wire.
        ''' </summary>
        Private dthContratField As Integer
        
        ''' <summary>
        ''' Every Specified field starts False, so a newly built instance sends none of its
        ''' value-typed elements until each flag is set to True.
        ''' </summary>
        Private dthContratFieldSpecified As Boolean
        
        Private dthEncerramField As Integer
        
        Private dthEncerramFieldSpecified As Boolean
        
        Private dthValidadeCnhField As Integer
        
        Private dthValidadeCnhFieldSpecified As Boolean
        
        Private dthVenctoGadField As Integer
        
        Private dthVenctoGadFieldSpecified As Boolean
        
        Private indResponsavelField As String
        
        Private nomeProfisField As String
        
        ''' <summary>
        ''' A 64-bit field, so values above 2147483647 fit without the overflow an Integer would
        ''' raise.
        ''' </summary>
        Private nroCnhField As Long
        
        Private nroCnhFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntProfisVincDesvincField As Integer
        
        Private nroIntProfisVincDesvincFieldSpecified As Boolean
        
        Private tpCateg2rField As String
        
        Private tpCateg4rField As String
        
        ''' <summary>
        ''' SByte only holds -128 through 127, and XmlSerializer maps it to the schema byte type.
        ''' </summary>
        Private tpProfisKgid206Field As SByte
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private txtFuncaoField As String
        
        Private ufDocIdentProfisField As String
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires it on every serialized element member
        ''' and throws when building the serializer if one is missing, so a new property must get
        ''' the next Order number. Unqualified form writes the child element without a namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored sessionED. Changes made inside that object later are not
                ' reported through this class's PropertyChanged.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read
                ' dadosSessao see the new value.
                Me.dadosSessaoField = value
                ' There is no equality check, so assigning the same reference again still raises
                ' the event.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' A string has no Specified companion. Nothing leaves the element out, while an empty
        ''' string writes an empty element, and the service receives these two cases differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property docIdentProfis() As String
            Get
                Return Me.docIdentProfisField
            End Get
            Set
                Me.docIdentProfisField = value
                Me.RaisePropertyChanged("docIdentProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes this element only when dthContratSpecified is True. When reading,
        ''' it fills both the value and the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthContrat() As Integer
            Get
                Return Me.dthContratField
            End Get
            Set
                ' Storing a value does not change the flag. For example, if dthContrat is set to 5
                ' and dthContratSpecified stays False, no dthContrat element is sent at all.
                Me.dthContratField = value
                Me.RaisePropertyChanged("dthContrat")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name
        ''' pattern property name plus Specified, so renaming either half breaks the pairing
        ''' silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContratSpecified() As Boolean
            Get
                Return Me.dthContratFieldSpecified
            End Get
            Set
                ' After deserialization a False flag means the element was absent, even though
                ' dthContrat then reads 0. Check this flag before trusting the value.
                Me.dthContratFieldSpecified = value
                Me.RaisePropertyChanged("dthContratSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order numbers, not the declaration order, fix the element sequence on the wire.
        ''' Changing them reorders the XML the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthEncerram() As Integer
            Get
                Return Me.dthEncerramField
            End Get
            Set
                Me.dthEncerramField = value
                Me.RaisePropertyChanged("dthEncerram")
            End Set
        End Property
        
        ''' <summary>
        ''' The same pairing applies here: dthEncerram is sent only when this is True, and after a
        ''' read this is True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramSpecified() As Boolean
            Get
                Return Me.dthEncerramFieldSpecified
            End Get
            Set
                Me.dthEncerramFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Like the other Integer members, it is only checked against the Integer range,
        ''' so any Integer is accepted and written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthValidadeCnh() As Integer
            Get
                Return Me.dthValidadeCnhField
            End Get
            Set
                Me.dthValidadeCnhField = value
                Me.RaisePropertyChanged("dthValidadeCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCnhSpecified() As Boolean
            Get
                Return Me.dthValidadeCnhFieldSpecified
            End Get
            Set
                Me.dthValidadeCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5. Its companion flag controls whether this element is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthVenctoGad() As Integer
            Get
                Return Me.dthVenctoGadField
            End Get
            Set
                Me.dthVenctoGadField = value
                Me.RaisePropertyChanged("dthVenctoGad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVenctoGadSpecified() As Boolean
            Get
                Return Me.dthVenctoGadFieldSpecified
            End Get
            Set
                Me.dthVenctoGadFieldSpecified = value
                Me.RaisePropertyChanged("dthVenctoGadSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as given. No format or length is enforced here, so any rule on its content lives
        ''' with the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indResponsavel() As String
            Get
                Return Me.indResponsavelField
            End Get
            Set
                Me.indResponsavelField = value
                Me.RaisePropertyChanged("indResponsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeProfis() As String
            Get
                Return Me.nomeProfisField
            End Get
            Set
                Me.nomeProfisField = value
                Me.RaisePropertyChanged("nomeProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, assigning a String or Double compiles and is converted at run
        ''' time. A non-numeric string such as "abc" throws InvalidCastException inside the caller,
        ''' before this setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroCnh() As Long
            Get
                Return Me.nroCnhField
            End Get
            Set
                Me.nroCnhField = value
                Me.RaisePropertyChanged("nroCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside nroCnh, or the number is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCnhSpecified() As Boolean
            Get
                Return Me.nroCnhFieldSpecified
            End Get
            Set
                Me.nroCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same element name also appears in penalidadeED, but there it has Order 3 instead of
        ''' 9. Each class keeps its own sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 10. Its companion flag decides whether the value is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntProfisVincDesvinc() As Integer
            Get
                Return Me.nroIntProfisVincDesvincField
            End Get
            Set
                Me.nroIntProfisVincDesvincField = value
                Me.RaisePropertyChanged("nroIntProfisVincDesvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProfisVincDesvincSpecified() As Boolean
            Get
                Return Me.nroIntProfisVincDesvincFieldSpecified
            End Get
            Set
                Me.nroIntProfisVincDesvincFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProfisVincDesvincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Two adjacent string elements, Order 11 and 12, with no Specified flag. Nothing omits
        ''' each one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpCateg2r() As String
            Get
                Return Me.tpCateg2rField
            End Get
            Set
                Me.tpCateg2rField = value
                Me.RaisePropertyChanged("tpCateg2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpCateg4r() As String
            Get
                Return Me.tpCateg4rField
            End Get
            Set
                Me.tpCateg4rField = value
                Me.RaisePropertyChanged("tpCateg4r")
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off an Integer assignment compiles but narrows at run time. Assigning
        ''' 100 works, while 200 throws OverflowException because it exceeds 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpProfisKgid206() As SByte
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the eight Specified flags in this class. The same set-both rule applies.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. A string element, so Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtFuncao() As String
            Get
                Return Me.txtFuncaoField
            End Get
            Set
                Me.txtFuncaoField = value
                Me.RaisePropertyChanged("txtFuncao")
            End Set
        End Property
        
        ''' <summary>
        ''' The final element, Order 15. A new member would take Order 16 to keep the sequence
        ''' complete.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ufDocIdentProfis() As String
            Get
                Return Me.ufDocIdentProfisField
            End Get
            Set
                Me.ufDocIdentProfisField = value
                Me.RaisePropertyChanged("ufDocIdentProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here stay referenced by this instance for as long as it lives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Handlers run synchronously inside the setter, so an exception thrown by a handler
        ''' escapes the setter after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as profisVincDesvincED, with 14 serialized elements, Order 0 through 13. Eleven
    ''' value-typed members carry Specified flags. dadosSessao, descricao and textoKgid260 are
    ''' reference-typed and are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class penalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds its own sessionED reference, separate from any profisVincDesvincED instance, and
        ''' is written first as Order 0.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to 0 with its flag False, so it is not sent until hmsTransKgid228Specified is
        ''' set.
        ''' </summary>
        Private hmsTransKgid228Field As Integer
        
        Private hmsTransKgid228FieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 4 on the wire. An Integer value whose presence is tracked by the next flag.
        ''' </summary>
        Private nroIntPenalidadeField As Integer
        
        Private nroIntPenalidadeFieldSpecified As Boolean
        
        Private samdEncvincKgid228Field As Integer
        
        Private samdEncvincKgid228FieldSpecified As Boolean
        
        Private samdImposicKgid228Field As Integer
        
        Private samdImposicKgid228FieldSpecified As Boolean
        
        Private samdTransKgid228Field As Integer
        
        Private samdTransKgid228FieldSpecified As Boolean
        
        Private samdValidKgid228dField As Integer
        
        Private samdValidKgid228dFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqTextoKgid228 and seqTextoKgid260 are separate Integer elements with separate flags.
        ''' Setting one flag does not send the other value.
        ''' </summary>
        Private seqTextoKgid228Field As Integer
        
        Private seqTextoKgid228FieldSpecified As Boolean
        
        Private seqTextoKgid260Field As Integer
        
        Private seqTextoKgid260FieldSpecified As Boolean
        
        ''' <summary>
        ''' A string with no flag, written at Order 11 between the two sequence numbers and
        ''' tpHistK528.
        ''' </summary>
        Private textoKgid260Field As String
        
        ''' <summary>
        ''' A 16-bit field, so only -32768 through 32767 fit.
        ''' </summary>
        Private tpHistK528Field As Short
        
        Private tpHistK528FieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit field, so values beyond the Integer range fit here.
        ''' </summary>
        Private valorMultaKgid228dField As Long
        
        Private valorMultaKgid228dFieldSpecified As Boolean
        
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
        ''' Order 1. A Nothing description is left out of the message, while an empty string is sent
        ''' as an empty element.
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
        ''' Sent only when hmsTransKgid228Specified is True. The value itself is passed through
        ''' without range checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hmsTransKgid228() As Integer
            Get
                Return Me.hmsTransKgid228Field
            End Get
            Set
                Me.hmsTransKgid228Field = value
                Me.RaisePropertyChanged("hmsTransKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransKgid228Specified() As Boolean
            Get
                Return Me.hmsTransKgid228FieldSpecified
            End Get
            Set
                Me.hmsTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("hmsTransKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Here this element is Order 3, directly after hmsTransKgid228. It is not at the position
        ''' it holds in profisVincDesvincED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntPenalidade() As Integer
            Get
                Return Me.nroIntPenalidadeField
            End Get
            Set
                Me.nroIntPenalidadeField = value
                Me.RaisePropertyChanged("nroIntPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The four samd members, Order 5 through 8, are independent Integers. Each has its own
        ''' flag, so any subset can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdEncvincKgid228() As Integer
            Get
                Return Me.samdEncvincKgid228Field
            End Get
            Set
                Me.samdEncvincKgid228Field = value
                Me.RaisePropertyChanged("samdEncvincKgid228")
            End Set
        End Property
        
        ''' <summary>
        ''' After a read, False here means samdEncvincKgid228 was missing from the reply, even
        ''' though the property returns 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEncvincKgid228Specified() As Boolean
            Get
                Return Me.samdEncvincKgid228FieldSpecified
            End Get
            Set
                Me.samdEncvincKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdEncvincKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Its companion flag controls whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdImposicKgid228() As Integer
            Get
                Return Me.samdImposicKgid228Field
            End Get
            Set
                Me.samdImposicKgid228Field = value
                Me.RaisePropertyChanged("samdImposicKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdImposicKgid228Specified() As Boolean
            Get
                Return Me.samdImposicKgid228FieldSpecified
            End Get
            Set
                Me.samdImposicKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdImposicKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Sent only with samdTransKgid228Specified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property samdTransKgid228() As Integer
            Get
                Return Me.samdTransKgid228Field
            End Get
            Set
                Me.samdTransKgid228Field = value
                Me.RaisePropertyChanged("samdTransKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransKgid228Specified() As Boolean
            Get
                Return Me.samdTransKgid228FieldSpecified
            End Get
            Set
                Me.samdTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdTransKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' The name ends in d, and so do its field and flag. The Specified pairing depends on the
        ''' exact spelling matching.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdValidKgid228d() As Integer
            Get
                Return Me.samdValidKgid228dField
            End Get
            Set
                Me.samdValidKgid228dField = value
                Me.RaisePropertyChanged("samdValidKgid228d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidKgid228dSpecified() As Boolean
            Get
                Return Me.samdValidKgid228dFieldSpecified
            End Get
            Set
                Me.samdValidKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("samdValidKgid228dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Like the others, an unflagged value stays off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqTextoKgid228() As Integer
            Get
                Return Me.seqTextoKgid228Field
            End Get
            Set
                Me.seqTextoKgid228Field = value
                Me.RaisePropertyChanged("seqTextoKgid228")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid228Specified() As Boolean
            Get
                Return Me.seqTextoKgid228FieldSpecified
            End Get
            Set
                Me.seqTextoKgid228FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid228Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. Its flag is the next property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property seqTextoKgid260() As Integer
            Get
                Return Me.seqTextoKgid260Field
            End Get
            Set
                Me.seqTextoKgid260Field = value
                Me.RaisePropertyChanged("seqTextoKgid260")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid260Specified() As Boolean
            Get
                Return Me.seqTextoKgid260FieldSpecified
            End Get
            Set
                Me.seqTextoKgid260FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid260Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. A string element, so it has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property textoKgid260() As String
            Get
                Return Me.textoKgid260Field
            End Get
            Set
                Me.textoKgid260Field = value
                Me.RaisePropertyChanged("textoKgid260")
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, assigning 40000 compiles but throws OverflowException at run
        ''' time. Assigning 500 is stored normally.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpHistK528() As Short
            Get
                Return Me.tpHistK528Field
            End Get
            Set
                Me.tpHistK528Field = value
                Me.RaisePropertyChanged("tpHistK528")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set True, tpHistK528 is not sent, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpHistK528Specified() As Boolean
            Get
                Return Me.tpHistK528FieldSpecified
            End Get
            Set
                Me.tpHistK528FieldSpecified = value
                Me.RaisePropertyChanged("tpHistK528Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, Order 13. Its Long range allows values larger than any Integer member
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property valorMultaKgid228d() As Long
            Get
                Return Me.valorMultaKgid228dField
            End Get
            Set
                Me.valorMultaKgid228dField = value
                Me.RaisePropertyChanged("valorMultaKgid228d")
            End Set
        End Property
        
        ''' <summary>
        ''' Closes the set of eleven flags in this class. A freshly built penalidadeED sends none of
        ''' its value-typed elements.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorMultaKgid228dSpecified() As Boolean
            Get
                Return Me.valorMultaKgid228dFieldSpecified
            End Get
            Set
                Me.valorMultaKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("valorMultaKgid228dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared per class rather than inherited, so each record type raises its own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical to the helper in profisVincDesvincED. Every setter in this class funnels
        ''' through it, flags included.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data type holding a single dadosCredenciadoED in arg0, serialized by XmlSerializer as a type
    ''' and notifying changes. It has the same shape as the body of consultaRequest, but
    ''' consultaRequest is a message contract with a plain public field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. While it is Nothing, no arg0 element is written.
        ''' </summary>
        Private arg0Field As dadosCredenciadoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosCredenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference and then raises PropertyChanged for arg0, following the
                ' same store-then-notify order as the record types.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs any attached handlers synchronously. With none attached, it has no effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped True makes the SOAP body a single altera element in the service namespace, with
    ''' arg0 inside it. These message types use public fields and raise no change events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        ''' <summary>
        ''' Order 0 places arg0 first inside the wrapper. The XmlElement form setting writes it
        ''' unqualified, matching the child elements of the record types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosCredenciadoED
        
        ''' <summary>
        ''' Lets the message be built empty. arg0 stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference passed in, so later changes to that record before the call is sent
        ''' are included in what gets sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As dadosCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply to altera only contains the empty alteraResponse wrapper
    ''' and returns no data to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the record for the consulta operation the same way alteraRequest does for altera.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As dadosCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to consulta carries one dadosCredenciadoED. The brackets escape the Visual Basic
    ''' keyword, so the member and its element are both named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned record as given. A reply without a return element leaves it Nothing.
        ''' </summary>
        Public Sub New(ByVal [return] As dadosCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the record sent to the exclui operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As dadosCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Like alteraResponse1, this has no body, so the caller gets nothing back beyond the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the record sent to the inclui operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As dadosCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the altera and exclui replies, inclui returns a dadosCredenciadoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dadosCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request with two body members. arg0 is written before arg1 because of their Order
    ''' values 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosCredenciadoED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both references are stored as given, and either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As dadosCredenciadoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlElement named return on an array flattens it: each item is a sibling return element
    ''' inside listaResponse, with no enclosing array element. For example, three return elements
    ''' produce an array of length 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://dadoscredenciado.caf.example/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://dadoscredenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference passed in.
        ''' </summary>
        Public Sub New(ByVal [return]() As dadosCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
