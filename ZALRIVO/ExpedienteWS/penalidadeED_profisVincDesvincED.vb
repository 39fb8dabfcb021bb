' Defines three XML-serializable data holders, penalidadeED, profisVincDesvincED and
' veicVincDesvincED, all under one XML type namespace; they hold values behind properties and
' contain no logic beyond storing values and announcing changes. Values come in through the
' property setters or through XmlSerializer. On output, XmlSerializer writes each property as a
' child element in its fixed Order. It skips any value-type element whose paired Specified flag is
' False. Every setter stores the new value first and then calls its class's own
' RaisePropertyChanged, which fires INotifyPropertyChanged.PropertyChanged so that observers can
' refresh. All three classes carry a sessionED in dadosSessao and an nroIntDadosCredenciado
' number, but they share no base type and no state.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type as a whole, while every child element is marked
    ''' Unqualified and so is written without a namespace prefix. Serializable allows runtime
    ''' serialization of the private fields. DebuggerStepThrough makes the debugger step over these
    ''' trivial accessors. DesignerCategory "code" makes Visual Studio open the class in the code
    ''' editor instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class penalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference type with no Specified flag, so XmlSerializer decides on its own: when
        ''' it is Nothing, the dadosSessao element is left out, and when it is set, the sessionED
        ''' members are written nested inside that element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like every String member here, it has no Specified flag. Nothing leaves the element out
        ''' of the XML, while an empty string still produces an empty descricao element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to 0. Because 0 is also a legitimate Integer, only the flag below tells "sent
        ''' as zero" apart from "not sent".
        ''' </summary>
        Private hmsTransKgid228Field As Integer
        
        ''' <summary>
        ''' Starts False, so a freshly created penalidadeED writes no hmsTransKgid228 element until
        ''' a caller or the deserializer sets this flag to True.
        ''' </summary>
        Private hmsTransKgid228FieldSpecified As Boolean
        
        ''' <summary>
        ''' The same field name appears in all three classes, but it sits at a different element
        ''' position in each: Order 3 here, 9 in profisVincDesvincED and 6 in veicVincDesvincED.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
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
        
        Private seqTextoKgid228Field As Integer
        
        Private seqTextoKgid228FieldSpecified As Boolean
        
        Private seqTextoKgid260Field As Integer
        
        Private seqTextoKgid260FieldSpecified As Boolean
        
        ''' <summary>
        ''' A String with no flag, like descricaoField. It is written at position 11, between the
        ''' two seqTexto numbers and tpHistK528.
        ''' </summary>
        Private textoKgid260Field As String
        
        ''' <summary>
        ''' A Short maps to xs:short, so only -32768 through 32767 can be held. A wider value coming
        ''' from the XML fails when it is read instead of being truncated.
        ''' </summary>
        Private tpHistK528Field As Short
        
        Private tpHistK528FieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long maps to xs:long, giving the widest numeric range in this class. No scaling or
        ''' unit conversion is applied here; the number is stored exactly as given.
        ''' </summary>
        Private valorMultaKgid228dField As Long
        
        Private valorMultaKgid228dFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored field as it is. Reading a property never raises
                ' PropertyChanged and never checks the matching Specified flag.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the event is raised, so any handler that reads
                ' dadosSessao back inside PropertyChanged sees the new reference. The event fires
                ' even when the same reference is assigned again, because nothing compares the old
                ' value with the new one.
                Me.dadosSessaoField = value
                ' The string passed here must match the property name exactly. Listeners look
                ' properties up by this text, so renaming the property without changing the string
                ' silently stops their updates.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                ' For String members, this getter returns Nothing when the element was missing
                ' from the XML that was read, because deserialization leaves the field untouched.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hmsTransKgid228() As Integer
            Get
                Return Me.hmsTransKgid228Field
            End Get
            Set
                ' Setting a value does not touch hmsTransKgid228Specified. Example: after
                ' hmsTransKgid228 = 5 with the flag still False, the serialized XML has no
                ' hmsTransKgid228 element, and the 5 is lost to the receiver.
                Me.hmsTransKgid228Field = value
                Me.RaisePropertyChanged("hmsTransKgid228")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransKgid228Specified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still reads it by
                ' name, pairing xxxSpecified with xxx, to decide whether to write the element.
                Return Me.hmsTransKgid228FieldSpecified
            End Get
            Set
                ' During deserialization, XmlSerializer assigns True here when the element is
                ' present, so this setter and its event also run at that point. A missing element
                ' leaves the flag False and the value at 0.
                Me.hmsTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("hmsTransKgid228Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                ' Any change fires one notification named "nroIntDadosCredenciado". Switching the
                ' flag raises a separate one named "nroIntDadosCredenciadoSpecified", so observers
                ' that care about both must handle two names.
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
                ' Setting this flag to True without assigning a value sends the default 0, because
                ' the element is then written with whatever the field holds.
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntPenalidade() As Integer
            Get
                Return Me.nroIntPenalidadeField
            End Get
            Set
                ' The element is written at Order 4. Order values in a class must all be distinct,
                ' and once one serialized member has an Order, XmlSerializer requires one on every
                ' serialized member.
                Me.nroIntPenalidadeField = value
                Me.RaisePropertyChanged("nroIntPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntPenalidadeFieldSpecified
            End Get
            Set
                ' Clearing this flag to False removes nroIntPenalidade from the next serialization
                ' while keeping the stored number in memory for later reads.
                Me.nroIntPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdEncvincKgid228() As Integer
            Get
                Return Me.samdEncvincKgid228Field
            End Get
            Set
                ' Positions 5 through 8 hold the four samd numbers in a row. Adding an element
                ' between them means renumbering every later Order, because the XML sequence
                ' follows these numbers and not the order of declarations.
                Me.samdEncvincKgid228Field = value
                Me.RaisePropertyChanged("samdEncvincKgid228")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdImposicKgid228() As Integer
            Get
                Return Me.samdImposicKgid228Field
            End Get
            Set
                ' The setter does no range or consistency check against the other samd values. Any
                ' Integer, including negative values, is stored and sent as given.
                Me.samdImposicKgid228Field = value
                Me.RaisePropertyChanged("samdImposicKgid228")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property samdTransKgid228() As Integer
            Get
                Return Me.samdTransKgid228Field
            End Get
            Set
                ' As with the other Integer members, XmlSerializer writes the value as decimal
                ' xs:int text. Values above 2147483647 in incoming XML cause a read failure.
                Me.samdTransKgid228Field = value
                Me.RaisePropertyChanged("samdTransKgid228")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdValidKgid228d() As Integer
            Get
                Return Me.samdValidKgid228dField
            End Get
            Set
                ' The trailing "d" in this name is part of the XML element name. Changing the
                ' property name would change the element and break agreement with the other side
                ' unless an ElementName is given.
                Me.samdValidKgid228dField = value
                Me.RaisePropertyChanged("samdValidKgid228d")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqTextoKgid228() As Integer
            Get
                Return Me.seqTextoKgid228Field
            End Get
            Set
                ' Written at Order 9, just before seqTextoKgid260. The two sequence numbers are
                ' independent fields, and neither setter checks or changes the other.
                Me.seqTextoKgid228Field = value
                Me.RaisePropertyChanged("seqTextoKgid228")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property seqTextoKgid260() As Integer
            Get
                Return Me.seqTextoKgid260Field
            End Get
            Set
                ' Only this Integer is flagged. The textoKgid260 string next to it has no flag, so
                ' it can be present while this number is absent, or the other way round.
                Me.seqTextoKgid260Field = value
                Me.RaisePropertyChanged("seqTextoKgid260")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid260Specified() As Boolean
            Get
                Return Me.seqTextoKgid260FieldSpecified
            End Get
            Set
                ' Notifies under its own property name. A listener that recomputes something from
                ' seqTextoKgid260 may also need to react here, because presence and value change
                ' separately.
                Me.seqTextoKgid260FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid260Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property textoKgid260() As String
            Get
                Return Me.textoKgid260Field
            End Get
            Set
                ' Storing Nothing removes the element on the next serialization. No flag exists to
                ' toggle for this member.
                Me.textoKgid260Field = value
                Me.RaisePropertyChanged("textoKgid260")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpHistK528() As Short
            Get
                Return Me.tpHistK528Field
            End Get
            Set
                ' Assigning from an Integer with VB's default overflow checking, for example
                ' 40000, raises OverflowException before this setter runs. Narrow the value with
                ' care at the call site.
                Me.tpHistK528Field = value
                Me.RaisePropertyChanged("tpHistK528")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpHistK528Specified() As Boolean
            Get
                Return Me.tpHistK528FieldSpecified
            End Get
            Set
                ' Written just before valorMultaKgid228d. Both of these last two numeric members
                ' depend on their flags to appear in the XML.
                Me.tpHistK528FieldSpecified = value
                Me.RaisePropertyChanged("tpHistK528Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property valorMultaKgid228d() As Long
            Get
                Return Me.valorMultaKgid228dField
            End Get
            Set
                ' The last element of penalidadeED, at Order 13. Writing it requires
                ' valorMultaKgid228dSpecified to be True, as with every flagged value.
                Me.valorMultaKgid228dField = value
                Me.RaisePropertyChanged("valorMultaKgid228d")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Implements INotifyPropertyChanged for this class alone. Handlers receive the changing
        ''' penalidadeED as sender and the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications under its own property names. The
        ''' whole change-tracking contract rests on callers passing accurate names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no subscribed handlers does nothing, so setters work the same when
            ' nothing is listening. Each call creates fresh event arguments, and no batching or
            ' suppression is available.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class profisVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Placed at Order 0 and handled as in penalidadeED: it is a reference with no flag, and
        ''' the element is omitted when the reference is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Written at Order 1. No format or length check is applied; the text is stored and sent as
        ''' it is.
        ''' </summary>
        Private docIdentProfisField As String
        
        ''' <summary>
        ''' Held as a plain Integer with no date conversion in this class. Any interpretation of the
        ''' number is left to the code that reads it.
        ''' </summary>
        Private dthContratField As Integer
        
        ''' <summary>
        ''' Starts False like every flag here, so dthContrat is not sent until this flag is set to
        ''' True.
        ''' </summary>
        Private dthContratFieldSpecified As Boolean
        
        Private dthEncerramField As Integer
        
        Private dthEncerramFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with its flag below, like the other three dth values. Each of the four numbers
        ''' can be present or absent independently.
        ''' </summary>
        Private dthValidadeCnhField As Integer
        
        Private dthValidadeCnhFieldSpecified As Boolean
        
        Private dthVenctoGadField As Integer
        
        Private dthVenctoGadFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, so it has no flag. Presence depends only on whether the reference is Nothing.
        ''' </summary>
        Private indResponsavelField As String
        
        Private nomeProfisField As String
        
        ''' <summary>
        ''' A Long maps to xs:long. Leading zeros in any identifier held here are not kept, because
        ''' the value is numeric and not text.
        ''' </summary>
        Private nroCnhField As Long
        
        Private nroCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sits at Order 9 in this class. An element at the wrong position is rejected when strict
        ''' schema order is enforced.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with a flag below. A value of 0 with the flag False means "not sent", not zero.
        ''' </summary>
        Private nroIntProfisVincDesvincField As Integer
        
        Private nroIntProfisVincDesvincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Two plain strings follow at Orders 11 and 12. No check links their contents.
        ''' </summary>
        Private tpCateg2rField As String
        
        Private tpCateg4rField As String
        
        ''' <summary>
        ''' An SByte maps to xs:byte, holding -128 through 127. An out-of-range value such as 200
        ''' cannot be stored, and a checked conversion to it throws OverflowException.
        ''' </summary>
        Private tpProfisKgid206Field As SByte
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private txtFuncaoField As String
        
        ''' <summary>
        ''' The last element, at Order 15, placed after txtFuncao. Like the other strings here, it
        ''' is omitted when Nothing.
        ''' </summary>
        Private ufDocIdentProfisField As String
        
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
        Public Property docIdentProfis() As String
            Get
                Return Me.docIdentProfisField
            End Get
            Set
                Me.docIdentProfisField = value
                Me.RaisePropertyChanged("docIdentProfis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthContrat() As Integer
            Get
                Return Me.dthContratField
            End Get
            Set
                ' Storing the number leaves dthContratSpecified unchanged, so a caller must set
                ' both for the value to reach the XML.
                Me.dthContratField = value
                Me.RaisePropertyChanged("dthContrat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContratSpecified() As Boolean
            Get
                Return Me.dthContratFieldSpecified
            End Get
            Set
                Me.dthContratFieldSpecified = value
                Me.RaisePropertyChanged("dthContratSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramSpecified() As Boolean
            Get
                Return Me.dthEncerramFieldSpecified
            End Get
            Set
                ' When the deserializer sets this flag to True, it fires its own notification,
                ' separate from the one for dthEncerram's value.
                Me.dthEncerramFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroCnh() As Long
            Get
                Return Me.nroCnhField
            End Get
            Set
                ' Any Long is accepted, including negative ones. Presence in the output still
                ' depends on nroCnhSpecified.
                Me.nroCnhField = value
                Me.RaisePropertyChanged("nroCnh")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                ' This flag belongs to this instance only. It is not shared with the
                ' nroIntDadosCredenciado flags of the other two classes.
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpProfisKgid206() As SByte
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' tpProfisKgid206 sees the new SByte.
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' An independent event for this class. Subscribing on a profisVincDesvincED instance
        ''' reports only that instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works the same as in penalidadeED but is a separate method; changing one does not affect
        ''' the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class veicVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the other two classes, the first element here is ano at Order 0, and dadosSessao
        ''' comes second at Order 1.
        ''' </summary>
        Private anoField As Integer
        
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no flag; the element is omitted when the reference is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer values paired with flags follow here. Each one is written only when its
        ''' Specified flag is True.
        ''' </summary>
        Private dthDesvinculacaoField As Integer
        
        Private dthDesvinculacaoFieldSpecified As Boolean
        
        Private dthVenctoLicencField As Integer
        
        Private dthVenctoLicencFieldSpecified As Boolean
        
        Private dthVinculacaoField As Integer
        
        Private dthVinculacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Integer range caps values at 2147483647, and negatives are accepted because the
        ''' setter does no check.
        ''' </summary>
        Private kmAtualField As Integer
        
        Private kmAtualFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flagged like the others. 0 with the flag False means absent.
        ''' </summary>
        Private nroIntVeicVincDesvincField As Integer
        
        Private nroIntVeicVincDesvincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starting at Order 8, the remaining six members are all strings. None of them has a flag,
        ''' so only Nothing removes an element.
        ''' </summary>
        Private nroPlacaField As String
        
        Private txtCategoriaField As String
        
        Private txtEnsinaCnhField As String
        
        ''' <summary>
        ''' The K230 part of this name is kept as part of the XML element name.
        ''' </summary>
        Private txtK230TpVeiculoField As String
        
        Private txtMarcaField As String
        
        Private txtVinculacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                Return Me.anoField
            End Get
            Set
                ' Assigning ano does not set anoSpecified. Example: ano = 0 with anoSpecified =
                ' True writes an ano element containing 0.
                Me.anoField = value
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' XmlSerializer consults this before writing ano, the first element, and it is
                ' False until set.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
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
        Public Property dthDesvinculacao() As Integer
            Get
                Return Me.dthDesvinculacaoField
            End Get
            Set
                Me.dthDesvinculacaoField = value
                Me.RaisePropertyChanged("dthDesvinculacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDesvinculacaoSpecified() As Boolean
            Get
                Return Me.dthDesvinculacaoFieldSpecified
            End Get
            Set
                Me.dthDesvinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDesvinculacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthVenctoLicenc() As Integer
            Get
                Return Me.dthVenctoLicencField
            End Get
            Set
                Me.dthVenctoLicencField = value
                Me.RaisePropertyChanged("dthVenctoLicenc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVenctoLicencSpecified() As Boolean
            Get
                Return Me.dthVenctoLicencFieldSpecified
            End Get
            Set
                Me.dthVenctoLicencFieldSpecified = value
                Me.RaisePropertyChanged("dthVenctoLicencSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthVinculacao() As Integer
            Get
                Return Me.dthVinculacaoField
            End Get
            Set
                Me.dthVinculacaoField = value
                Me.RaisePropertyChanged("dthVinculacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthVinculacaoSpecified() As Boolean
            Get
                Return Me.dthVinculacaoFieldSpecified
            End Get
            Set
                Me.dthVinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthVinculacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property kmAtual() As Integer
            Get
                Return Me.kmAtualField
            End Get
            Set
                ' The event fires even when the same value is written again, so observers may get
                ' repeated notifications.
                Me.kmAtualField = value
                Me.RaisePropertyChanged("kmAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kmAtualSpecified() As Boolean
            Get
                Return Me.kmAtualFieldSpecified
            End Get
            Set
                Me.kmAtualFieldSpecified = value
                Me.RaisePropertyChanged("kmAtualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntVeicVincDesvinc() As Integer
            Get
                Return Me.nroIntVeicVincDesvincField
            End Get
            Set
                Me.nroIntVeicVincDesvincField = value
                Me.RaisePropertyChanged("nroIntVeicVincDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeicVincDesvincSpecified() As Boolean
            Get
                Return Me.nroIntVeicVincDesvincFieldSpecified
            End Get
            Set
                Me.nroIntVeicVincDesvincFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeicVincDesvincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroPlaca() As String
            Get
                Return Me.nroPlacaField
            End Get
            Set
                ' An empty string here produces an empty nroPlaca element, while Nothing produces
                ' no element.
                Me.nroPlacaField = value
                Me.RaisePropertyChanged("nroPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtEnsinaCnh() As String
            Get
                Return Me.txtEnsinaCnhField
            End Get
            Set
                Me.txtEnsinaCnhField = value
                Me.RaisePropertyChanged("txtEnsinaCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtK230TpVeiculo() As String
            Get
                Return Me.txtK230TpVeiculoField
            End Get
            Set
                Me.txtK230TpVeiculoField = value
                Me.RaisePropertyChanged("txtK230TpVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtMarca() As String
            Get
                Return Me.txtMarcaField
            End Get
            Set
                Me.txtMarcaField = value
                Me.RaisePropertyChanged("txtMarca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtVinculacao() As String
            Get
                Return Me.txtVinculacaoField
            End Get
            Set
                ' The last setter in the class. txtVinculacao is at Order 13 and written last.
                Me.txtVinculacaoField = value
                Me.RaisePropertyChanged("txtVinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate event for veicVincDesvincED. Handlers receive the instance as sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event synchronously on the calling thread, so handlers finish before the
            ' setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
