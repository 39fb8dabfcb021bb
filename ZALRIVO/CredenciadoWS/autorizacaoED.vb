Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class autorizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every child element of autorizacaoED is written without a namespace prefix (Form
        ''' Unqualified), in the sequence set by the Order values 0 to 56. Only the type itself is
        ''' placed in the service namespace. The class is Partial, so members can be added in
        ''' another file. Any new serialized member needs its own Order, because XmlSerializer
        ''' rejects a type where some members carry Order and others do not.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Value-type fields come in pairs with a ...FieldSpecified flag. The flag, not the value,
        ''' decides whether the element is written. A value of 0 with the flag False is left out of
        ''' the XML. A value of 0 with the flag True is sent as 0.
        ''' </summary>
        Private k245AnoFabDField As Short
        
        ''' <summary>
        ''' Nothing in this class ties a flag to its value. Assigning k245AnoFabD leaves
        ''' k245AnoFabDSpecified as it was, so a caller that sets only the value sends no element
        ''' for it.
        ''' </summary>
        Private k245AnoFabDFieldSpecified As Boolean
        
        Private k245AnoFabTField As Short
        
        Private k245AnoFabTFieldSpecified As Boolean
        
        Private k245AnoFabT2Field As Short
        
        Private k245AnoFabT2FieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long reaches 9223372036854775807, so a 14-digit number such as 12345678000195 is held
        ''' exactly, where an Integer would stop at 2147483647.
        ''' </summary>
        Private k245ArrCpfCnpjField As Long
        
        ''' <summary>
        ''' Left False, the k245ArrCpfCnpj element is omitted even when the number is non-zero. The
        ''' service then gets no element at all, not the stored number.
        ''' </summary>
        Private k245ArrCpfCnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified flag. Nothing leaves the element out entirely, while an
        ''' empty string writes an empty element, so the two reach the service differently.
        ''' </summary>
        Private k245ArrNomeField As String
        
        ''' <summary>
        ''' SByte holds only -128 to 127. An incoming element outside that range makes reading the
        ''' whole record fail, not just this field.
        ''' </summary>
        Private k245ArrTpPesField As SByte
        
        ''' <summary>
        ''' Flag for the SByte above. With it True, a value of -1 is written as -1, because SByte is
        ''' signed and negative numbers go out unchanged.
        ''' </summary>
        Private k245ArrTpPesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767. A larger incoming value fails the whole record the same
        ''' way.
        ''' </summary>
        Private k245CPlacaField As Short
        
        ''' <summary>
        ''' Flag for k245CPlaca. Flag and value are never compared, so True with an untouched value
        ''' sends 0, and False with a value of 500 sends nothing.
        ''' </summary>
        Private k245CPlacaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Short. Calling code that converts a larger Integer with CShort gets an
        ''' OverflowException for 40000 when overflow checks are on, before this setter is reached.
        ''' </summary>
        Private k245CTarjetaField As Short
        
        Private k245CTarjetaFieldSpecified As Boolean
        
        Private k245CategPlacaField As Short
        
        Private k245CategPlacaFieldSpecified As Boolean
        
        ''' <summary>
        ''' After a reply is read, an empty k245CodFpt element leaves an empty string here, while a
        ''' missing element leaves Nothing. Test for Nothing first to tell the two apart.
        ''' </summary>
        Private k245CodFptField As String
        
        ''' <summary>
        ''' Short holding k245CodMotivo. The text member k245TxtMotivo at Order 55 is kept
        ''' separately, so either can be sent without the other.
        ''' </summary>
        Private k245CodMotivoField As Short
        
        Private k245CodMotivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes numbers in invariant form, so -5 goes out as the text -5 whatever
        ''' the culture settings of the machine running it.
        ''' </summary>
        Private k245CorFundoField As SByte
        
        Private k245CorFundoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k245CorLetraField and k245CorFundoField above are both SByte, each written only when its
        ''' own flag is True. One can be sent without the other.
        ''' </summary>
        Private k245CorLetraField As SByte
        
        Private k245CorLetraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also a Long, so an 11-digit number fits easily. As with k245ArrCpfCnpj, an incoming
        ''' 00012345678 comes back as 12345678 and has to be padded by the caller if the width
        ''' matters.
        ''' </summary>
        Private k245CpfEncProcField As Long
        
        Private k245CpfEncProcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text with no Specified flag. Whatever string is here at send time, including
        ''' leading or trailing spaces, is written as the element's content without trimming.
        ''' </summary>
        Private k245CtrClienteField As String
        
        ''' <summary>
        ''' Integer holds up to 2147483647, so digits beyond that cannot be carried by this member.
        ''' </summary>
        Private k245CtrHmsField As Integer
        
        Private k245CtrHmsFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long, so a value past the Integer limit, such as 3000000000, is stored without loss.
        ''' The flag below still decides whether the element appears.
        ''' </summary>
        Private k245CtrOperadorField As Long
        
        Private k245CtrOperadorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, so the range is -2147483648 to 2147483647. A reply carrying 2147483648 in this
        ''' element cannot be stored here.
        ''' </summary>
        Private k245CtrSamdField As Integer
        
        Private k245CtrSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, like the Tarjeta and Traseira fields further down. Each of them has its own flag,
        ''' and none is set from another.
        ''' </summary>
        Private k245DianteiraField As SByte
        
        Private k245DianteiraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings are written with XML escaping, so a value containing &amp; or &lt; is sent as
        ''' &amp;amp; or &amp;lt;. Reading the reply turns those back into &amp; and &lt;.
        ''' </summary>
        Private k245EmissorField As String
        
        ''' <summary>
        ''' FabChapa and FabPlaca use Short while SeqChapa uses Integer. A value of 40000 therefore
        ''' fits k245SeqChapaD but not k245FabChapaD, although the groups share the same D, T, T2
        ''' pattern.
        ''' </summary>
        Private k245FabChapaDField As Short
        
        Private k245FabChapaDFieldSpecified As Boolean
        
        Private k245FabChapaTField As Short
        
        Private k245FabChapaTFieldSpecified As Boolean
        
        Private k245FabChapaT2Field As Short
        
        Private k245FabChapaT2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Start of the FabPlaca group. Like FabChapa above, it comes as D, T and T2, with Orders
        ''' 24, 25 and 26 in the written sequence.
        ''' </summary>
        Private k245FabPlacaDField As Short
        
        Private k245FabPlacaDFieldSpecified As Boolean
        
        Private k245FabPlacaTField As Short
        
        Private k245FabPlacaTFieldSpecified As Boolean
        
        Private k245FabPlacaT2Field As Short
        
        Private k245FabPlacaT2FieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer builds a new object for each reply it reads. A value held here in an
        ''' earlier instance therefore never leaks into the next reply's object; absent elements
        ''' just stay at 0.
        ''' </summary>
        Private k245HPlacaField As Short
        
        Private k245HPlacaFieldSpecified As Boolean
        
        Private k245HTarjetaField As Short
        
        Private k245HTarjetaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer field. An element whose text is not a whole number, such as 12a or 1.5, makes
        ''' XmlSerializer throw instead of storing part of it.
        ''' </summary>
        Private k245MunicAntField As Integer
        
        Private k245MunicAntFieldSpecified As Boolean
        
        ''' <summary>
        ''' An empty k245MunicEmpl element in a reply is not read as 0. Empty text is not a valid
        ''' integer, so reading the reply fails.
        ''' </summary>
        Private k245MunicEmplField As Integer
        
        Private k245MunicEmplFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag. A reply that omits k245NomeProp leaves Nothing here, so string
        ''' calls such as Trim on it need a guard against Nothing.
        ''' </summary>
        Private k245NomePropField As String
        
        ''' <summary>
        ''' In a reply where this element is absent, both the value (0) and the flag (False) keep
        ''' their defaults. Check the flag before treating 0 as a real number.
        ''' </summary>
        Private k245NroAutorizaField As Long
        
        ''' <summary>
        ''' If this object is later sent back, a True flag left over from the reply makes
        ''' k245NroAutoriza go out again, carrying the number that was received.
        ''' </summary>
        Private k245NroAutorizaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, written without any thousands separator: 1234567 is sent as 1234567, never as
        ''' 1,234,567.
        ''' </summary>
        Private k245NroCrlvAntField As Long
        
        Private k245NroCrlvAntFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short with its own flag below. It starts at 0 and is written only once that flag is
        ''' True.
        ''' </summary>
        Private k245NroFabrcteField As Short
        
        Private k245NroFabrcteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, so values of up to 19 digits fit. The ceiling is 9223372036854775807, and a larger
        ''' number in a reply cannot be stored.
        ''' </summary>
        Private k245NroProcessoField As Long
        
        Private k245NroProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No length limit is applied here. A text of any length is stored and written in full.
        ''' </summary>
        Private k245ObservacaoField As String
        
        ''' <summary>
        ''' String, so leading zeros or letters in k245Placa survive unchanged. The Long fields
        ''' behave differently: 00123 sent to them comes back as 123.
        ''' </summary>
        Private k245PlacaField As String
        
        Private k245PointerField As Integer
        
        Private k245PointerFieldSpecified As Boolean
        
        Private k245PrpCpfCnpjField As Long
        
        Private k245PrpCpfCnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, like k245ArrTpPes at Order 6. The two are separate members with separate flags,
        ''' and neither copies the other.
        ''' </summary>
        Private k245PrpTpPesField As SByte
        
        Private k245PrpTpPesFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte. A value of 0 is valid and is sent as 0 once k245ReduzidaDSpecified is True.
        ''' </summary>
        Private k245ReduzidaDField As SByte
        
        Private k245ReduzidaDFieldSpecified As Boolean
        
        Private k245ReduzidaTField As SByte
        
        Private k245ReduzidaTFieldSpecified As Boolean
        
        ''' <summary>
        ''' First of three Integer fields in the Samd group, at Orders 43 to 45, each paired with
        ''' its own flag.
        ''' </summary>
        Private k245SamdEmiField As Integer
        
        Private k245SamdEmiFieldSpecified As Boolean
        
        Private k245SamdFabrField As Integer
        
        Private k245SamdFabrFieldSpecified As Boolean
        
        Private k245SamdValidField As Integer
        
        Private k245SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer rather than Short, unlike the FabChapa fields that follow the same D, T, T2
        ''' pattern.
        ''' </summary>
        Private k245SeqChapaDField As Integer
        
        Private k245SeqChapaDFieldSpecified As Boolean
        
        Private k245SeqChapaTField As Integer
        
        Private k245SeqChapaTFieldSpecified As Boolean
        
        Private k245SeqChapaT2Field As Integer
        
        Private k245SeqChapaT2FieldSpecified As Boolean
        
        ''' <summary>
        ''' With the flag False, the 0 held here is only the default and not a value received from
        ''' the service.
        ''' </summary>
        Private k245SituacaoField As SByte
        
        Private k245SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k245Tarjeta2t ends in a lowercase t, unlike k245TarjetaT. Element names follow the
        ''' property spelling exactly, so these are two separate elements.
        ''' </summary>
        Private k245Tarjeta2tField As SByte
        
        Private k245Tarjeta2tFieldSpecified As Boolean
        
        ''' <summary>
        ''' k245TarjetaD, k245TarjetaT and k245Tarjeta2t are SByte members at Orders 51, 52 and 50.
        ''' Tarjeta2t is therefore written before the other two.
        ''' </summary>
        Private k245TarjetaDField As SByte
        
        Private k245TarjetaDFieldSpecified As Boolean
        
        Private k245TarjetaTField As SByte
        
        Private k245TarjetaTFieldSpecified As Boolean
        
        Private k245TraseiraField As SByte
        
        Private k245TraseiraFieldSpecified As Boolean
        
        ''' <summary>
        ''' k245Traseira2 at Order 54 follows k245Traseira at Order 53. Each SByte is written only
        ''' when its own flag is True.
        ''' </summary>
        Private k245Traseira2Field As SByte
        
        Private k245Traseira2FieldSpecified As Boolean
        
        ''' <summary>
        ''' A String beside the Short k245CodMotivo. The two are not linked, so setting one leaves
        ''' the other as it was.
        ''' </summary>
        Private k245TxtMotivoField As String
        
        ''' <summary>
        ''' Separate from the Short members k245CTarjeta and k245HTarjeta. Assigning text here
        ''' changes none of them or their flags.
        ''' </summary>
        Private k245TxtTarjetaField As String
        
        ''' <summary>
        ''' Order 0 places the session element first in every request, ahead of all the k245
        ''' elements. It is written as a child element whose content comes from the sessionED type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the same object that was assigned, so changes made through it later are
                ' not reported by PropertyChanged here.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Nothing is accepted. Because IsNullable is not set, a Nothing session is simply
                ' omitted from the XML rather than sent as a nil element.
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' handlers run each time. While a reply is being read, each element the serializer
                ' assigns raises this as well.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is the property name exactly, matched case-sensitively. Renaming the
        ''' property renames the element. An element in a reply that no longer matches any member is
        ''' skipped without error, which leaves the field at 0 and its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k245AnoFabD() As Short
            Get
                ' Plain read with no side effects. It raises no event and neither reads nor
                ' changes k245AnoFabDSpecified.
                Return Me.k245AnoFabDField
            End Get
            Set
                ' No range, sign or consistency check is made. Negative values and values
                ' unrelated to the other fields are stored and sent as given.
                Me.k245AnoFabDField = value
                ' The name passed is a literal string. A misspelling still compiles, and a
                ' listener filtering on k245AnoFabD would then never see this change.
                Me.RaisePropertyChanged("k245AnoFabD")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by its
        ''' name, the value property's name plus Specified, and sets it to True when the element is
        ''' present in a reply. Renaming either member breaks the pairing without any error: the
        ''' value would then always be sent, even when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245AnoFabDSpecified() As Boolean
            Get
                ' Read this before the value. After a reply is read, False means the element was
                ' missing and k245AnoFabD holds only the default 0.
                Return Me.k245AnoFabDFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the value's.
                ' Listeners watching k245AnoFabD are not told when only the flag changes.
                Me.k245AnoFabDFieldSpecified = value
                Me.RaisePropertyChanged("k245AnoFabDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order places this element after k245AnoFabD and before k245AnoFabT2 in every message
        ''' written. Moving a member changes that sequence for all the members after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k245AnoFabT() As Short
            Get
                Return Me.k245AnoFabTField
            End Get
            Set
                ' Stored before the event on the next line, so a handler that reads k245AnoFabT
                ' inside PropertyChanged already sees the new value.
                Me.k245AnoFabTField = value
                Me.RaisePropertyChanged("k245AnoFabT")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore, unlike the Order attributes on the value properties. Flag properties
        ''' therefore take no part in the element sequence and need no Order of their own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245AnoFabTSpecified() As Boolean
            Get
                Return Me.k245AnoFabTFieldSpecified
            End Get
            Set
                Me.k245AnoFabTFieldSpecified = value
                Me.RaisePropertyChanged("k245AnoFabTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified applies when reading replies too. If the service sent k245AnoFabT2
        ''' inside the service namespace, the element would not match this member and would be
        ''' skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k245AnoFabT2() As Short
            Get
                Return Me.k245AnoFabT2Field
            End Get
            Set
                Me.k245AnoFabT2Field = value
                Me.RaisePropertyChanged("k245AnoFabT2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245AnoFabT2Specified() As Boolean
            Get
                Return Me.k245AnoFabT2FieldSpecified
            End Get
            Set
                Me.k245AnoFabT2FieldSpecified = value
                Me.RaisePropertyChanged("k245AnoFabT2Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a Long, so leading zeros in the incoming text are not kept: an element reading
        ''' 00123 arrives as 123. Code that needs the original width has to pad the number back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k245ArrCpfCnpj() As Long
            Get
                Return Me.k245ArrCpfCnpjField
            End Get
            Set
                ' Any Long is accepted, including negative numbers, which are written with a
                ' leading minus sign.
                Me.k245ArrCpfCnpjField = value
                Me.RaisePropertyChanged("k245ArrCpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245ArrCpfCnpjSpecified() As Boolean
            Get
                Return Me.k245ArrCpfCnpjFieldSpecified
            End Get
            Set
                ' Setting this True is what makes the number go out. Whether the value or the flag
                ' is assigned first makes no difference to what is written.
                Me.k245ArrCpfCnpjFieldSpecified = value
                Me.RaisePropertyChanged("k245ArrCpfCnpjSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k245ArrNome() As String
            Get
                Return Me.k245ArrNomeField
            End Get
            Set
                ' No length or format check is made on strings. Whatever is assigned, including
                ' Nothing, is stored and sent unchanged.
                Me.k245ArrNomeField = value
                Me.RaisePropertyChanged("k245ArrNome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k245ArrTpPes() As SByte
            Get
                ' Returns the stored SByte. Widening it to Integer in calling code keeps the sign,
                ' so -1 stays -1.
                Return Me.k245ArrTpPesField
            End Get
            Set
                ' Calling code cannot pass 200 here. A conversion such as CSByte(200) fails at the
                ' call site, so any value that arrives is already within -128 to 127.
                Me.k245ArrTpPesField = value
                Me.RaisePropertyChanged("k245ArrTpPes")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every flag here, setting k245ArrTpPes to a non-zero value does not turn this on;
        ''' it has to be set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245ArrTpPesSpecified() As Boolean
            Get
                Return Me.k245ArrTpPesFieldSpecified
            End Get
            Set
                Me.k245ArrTpPesFieldSpecified = value
                Me.RaisePropertyChanged("k245ArrTpPesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Elements are written in ascending Order, so this follows k245ArrTpPes and
        ''' precedes k245CTarjeta, whatever their declaration position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k245CPlaca() As Short
            Get
                Return Me.k245CPlacaField
            End Get
            Set
                Me.k245CPlacaField = value
                Me.RaisePropertyChanged("k245CPlaca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CPlacaSpecified() As Boolean
            Get
                Return Me.k245CPlacaFieldSpecified
            End Get
            Set
                ' Clearing the flag after a reply keeps the number for k245CPlaca in memory. It
                ' only stops the element from being written on the next send.
                Me.k245CPlacaFieldSpecified = value
                Me.RaisePropertyChanged("k245CPlacaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k245CTarjeta() As Short
            Get
                Return Me.k245CTarjetaField
            End Get
            Set
                Me.k245CTarjetaField = value
                Me.RaisePropertyChanged("k245CTarjeta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CTarjetaSpecified() As Boolean
            Get
                Return Me.k245CTarjetaFieldSpecified
            End Get
            Set
                Me.k245CTarjetaFieldSpecified = value
                Me.RaisePropertyChanged("k245CTarjetaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The sequence comes from the Order numbers. With Order 9, k245CategPlaca is written after
        ''' k245CTarjeta at 8 and before k245CodFpt at 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k245CategPlaca() As Short
            Get
                Return Me.k245CategPlacaField
            End Get
            Set
                Me.k245CategPlacaField = value
                Me.RaisePropertyChanged("k245CategPlaca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CategPlacaSpecified() As Boolean
            Get
                Return Me.k245CategPlacaFieldSpecified
            End Get
            Set
                Me.k245CategPlacaFieldSpecified = value
                Me.RaisePropertyChanged("k245CategPlacaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k245CodFpt() As String
            Get
                ' Returns the stored string reference. Strings are immutable, so a caller cannot
                ' alter this value through what it gets back.
                Return Me.k245CodFptField
            End Get
            Set
                Me.k245CodFptField = value
                Me.RaisePropertyChanged("k245CodFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k245CodMotivo() As Short
            Get
                Return Me.k245CodMotivoField
            End Get
            Set
                Me.k245CodMotivoField = value
                Me.RaisePropertyChanged("k245CodMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CodMotivoSpecified() As Boolean
            Get
                Return Me.k245CodMotivoFieldSpecified
            End Get
            Set
                Me.k245CodMotivoFieldSpecified = value
                Me.RaisePropertyChanged("k245CodMotivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte maps to the XML Schema byte type, the signed 8-bit integer. The value is written
        ''' as decimal digits with an optional minus sign.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k245CorFundo() As SByte
            Get
                Return Me.k245CorFundoField
            End Get
            Set
                Me.k245CorFundoField = value
                Me.RaisePropertyChanged("k245CorFundo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CorFundoSpecified() As Boolean
            Get
                Return Me.k245CorFundoFieldSpecified
            End Get
            Set
                Me.k245CorFundoFieldSpecified = value
                Me.RaisePropertyChanged("k245CorFundoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k245CorLetra() As SByte
            Get
                Return Me.k245CorLetraField
            End Get
            Set
                Me.k245CorLetraField = value
                Me.RaisePropertyChanged("k245CorLetra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CorLetraSpecified() As Boolean
            Get
                Return Me.k245CorLetraFieldSpecified
            End Get
            Set
                Me.k245CorLetraFieldSpecified = value
                Me.RaisePropertyChanged("k245CorLetraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k245CpfEncProc() As Long
            Get
                Return Me.k245CpfEncProcField
            End Get
            Set
                Me.k245CpfEncProcField = value
                Me.RaisePropertyChanged("k245CpfEncProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CpfEncProcSpecified() As Boolean
            Get
                Return Me.k245CpfEncProcFieldSpecified
            End Get
            Set
                Me.k245CpfEncProcFieldSpecified = value
                Me.RaisePropertyChanged("k245CpfEncProcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k245CtrCliente() As String
            Get
                Return Me.k245CtrClienteField
            End Get
            Set
                ' No trimming or normalising is applied, so a value with surrounding spaces is
                ' stored and sent exactly as assigned.
                Me.k245CtrClienteField = value
                Me.RaisePropertyChanged("k245CtrCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k245CtrHms() As Integer
            Get
                Return Me.k245CtrHmsField
            End Get
            Set
                Me.k245CtrHmsField = value
                Me.RaisePropertyChanged("k245CtrHms")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CtrHmsSpecified() As Boolean
            Get
                Return Me.k245CtrHmsFieldSpecified
            End Get
            Set
                Me.k245CtrHmsFieldSpecified = value
                Me.RaisePropertyChanged("k245CtrHmsSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k245CtrOperador() As Long
            Get
                ' Returns the full 64-bit value. Assigning it to an Integer in calling code throws
                ' OverflowException above 2147483647 when overflow checks are on.
                Return Me.k245CtrOperadorField
            End Get
            Set
                ' Storing and raising are two separate steps with no lock. Two threads assigning
                ' at once may each raise an event while only one of their numbers remains stored.
                Me.k245CtrOperadorField = value
                Me.RaisePropertyChanged("k245CtrOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CtrOperadorSpecified() As Boolean
            Get
                Return Me.k245CtrOperadorFieldSpecified
            End Get
            Set
                Me.k245CtrOperadorFieldSpecified = value
                Me.RaisePropertyChanged("k245CtrOperadorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k245CtrSamd() As Integer
            Get
                Return Me.k245CtrSamdField
            End Get
            Set
                Me.k245CtrSamdField = value
                Me.RaisePropertyChanged("k245CtrSamd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245CtrSamdSpecified() As Boolean
            Get
                Return Me.k245CtrSamdFieldSpecified
            End Get
            Set
                Me.k245CtrSamdFieldSpecified = value
                Me.RaisePropertyChanged("k245CtrSamdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k245Dianteira() As SByte
            Get
                Return Me.k245DianteiraField
            End Get
            Set
                Me.k245DianteiraField = value
                Me.RaisePropertyChanged("k245Dianteira")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245DianteiraSpecified() As Boolean
            Get
                Return Me.k245DianteiraFieldSpecified
            End Get
            Set
                Me.k245DianteiraFieldSpecified = value
                Me.RaisePropertyChanged("k245DianteiraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k245Emissor() As String
            Get
                Return Me.k245EmissorField
            End Get
            Set
                ' Assigning Nothing after a value was set drops the k245Emissor element from the
                ' next request. Strings have no flag that could keep it.
                Me.k245EmissorField = value
                Me.RaisePropertyChanged("k245Emissor")
            End Set
        End Property
        
        ''' <summary>
        ''' The D, T and T2 members are independent. Setting one does not set the others or their
        ''' flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k245FabChapaD() As Short
            Get
                Return Me.k245FabChapaDField
            End Get
            Set
                Me.k245FabChapaDField = value
                Me.RaisePropertyChanged("k245FabChapaD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabChapaDSpecified() As Boolean
            Get
                Return Me.k245FabChapaDFieldSpecified
            End Get
            Set
                Me.k245FabChapaDFieldSpecified = value
                Me.RaisePropertyChanged("k245FabChapaDSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k245FabChapaT() As Short
            Get
                Return Me.k245FabChapaTField
            End Get
            Set
                Me.k245FabChapaTField = value
                Me.RaisePropertyChanged("k245FabChapaT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabChapaTSpecified() As Boolean
            Get
                Return Me.k245FabChapaTFieldSpecified
            End Get
            Set
                Me.k245FabChapaTFieldSpecified = value
                Me.RaisePropertyChanged("k245FabChapaTSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k245FabChapaT2() As Short
            Get
                Return Me.k245FabChapaT2Field
            End Get
            Set
                Me.k245FabChapaT2Field = value
                Me.RaisePropertyChanged("k245FabChapaT2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabChapaT2Specified() As Boolean
            Get
                Return Me.k245FabChapaT2FieldSpecified
            End Get
            Set
                Me.k245FabChapaT2FieldSpecified = value
                Me.RaisePropertyChanged("k245FabChapaT2Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k245FabPlacaD() As Short
            Get
                Return Me.k245FabPlacaDField
            End Get
            Set
                Me.k245FabPlacaDField = value
                Me.RaisePropertyChanged("k245FabPlacaD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabPlacaDSpecified() As Boolean
            Get
                Return Me.k245FabPlacaDFieldSpecified
            End Get
            Set
                Me.k245FabPlacaDFieldSpecified = value
                Me.RaisePropertyChanged("k245FabPlacaDSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k245FabPlacaT() As Short
            Get
                Return Me.k245FabPlacaTField
            End Get
            Set
                Me.k245FabPlacaTField = value
                Me.RaisePropertyChanged("k245FabPlacaT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabPlacaTSpecified() As Boolean
            Get
                Return Me.k245FabPlacaTFieldSpecified
            End Get
            Set
                Me.k245FabPlacaTFieldSpecified = value
                Me.RaisePropertyChanged("k245FabPlacaTSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k245FabPlacaT2() As Short
            Get
                Return Me.k245FabPlacaT2Field
            End Get
            Set
                Me.k245FabPlacaT2Field = value
                Me.RaisePropertyChanged("k245FabPlacaT2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245FabPlacaT2Specified() As Boolean
            Get
                Return Me.k245FabPlacaT2FieldSpecified
            End Get
            Set
                Me.k245FabPlacaT2FieldSpecified = value
                Me.RaisePropertyChanged("k245FabPlacaT2Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property k245HPlaca() As Short
            Get
                Return Me.k245HPlacaField
            End Get
            Set
                Me.k245HPlacaField = value
                Me.RaisePropertyChanged("k245HPlaca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245HPlacaSpecified() As Boolean
            Get
                Return Me.k245HPlacaFieldSpecified
            End Get
            Set
                Me.k245HPlacaFieldSpecified = value
                Me.RaisePropertyChanged("k245HPlacaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k245HTarjeta() As Short
            Get
                Return Me.k245HTarjetaField
            End Get
            Set
                Me.k245HTarjetaField = value
                Me.RaisePropertyChanged("k245HTarjeta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245HTarjetaSpecified() As Boolean
            Get
                Return Me.k245HTarjetaFieldSpecified
            End Get
            Set
                Me.k245HTarjetaFieldSpecified = value
                Me.RaisePropertyChanged("k245HTarjetaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property k245MunicAnt() As Integer
            Get
                Return Me.k245MunicAntField
            End Get
            Set
                ' Any Integer is stored, including 0 and negatives. With the flag True, each is
                ' written as plain decimal digits.
                Me.k245MunicAntField = value
                Me.RaisePropertyChanged("k245MunicAnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245MunicAntSpecified() As Boolean
            Get
                Return Me.k245MunicAntFieldSpecified
            End Get
            Set
                Me.k245MunicAntFieldSpecified = value
                Me.RaisePropertyChanged("k245MunicAntSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k245MunicEmpl() As Integer
            Get
                Return Me.k245MunicEmplField
            End Get
            Set
                Me.k245MunicEmplField = value
                Me.RaisePropertyChanged("k245MunicEmpl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245MunicEmplSpecified() As Boolean
            Get
                Return Me.k245MunicEmplFieldSpecified
            End Get
            Set
                Me.k245MunicEmplFieldSpecified = value
                Me.RaisePropertyChanged("k245MunicEmplSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k245NomeProp() As String
            Get
                Return Me.k245NomePropField
            End Get
            Set
                Me.k245NomePropField = value
                Me.RaisePropertyChanged("k245NomeProp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property k245NroAutoriza() As Long
            Get
                ' Returns the Long as received. Turning it into text with ToString gives no
                ' leading zeros: 123 is shown as 123 even if the reply held 000123.
                Return Me.k245NroAutorizaField
            End Get
            Set
                Me.k245NroAutorizaField = value
                Me.RaisePropertyChanged("k245NroAutoriza")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245NroAutorizaSpecified() As Boolean
            Get
                Return Me.k245NroAutorizaFieldSpecified
            End Get
            Set
                Me.k245NroAutorizaFieldSpecified = value
                Me.RaisePropertyChanged("k245NroAutorizaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property k245NroCrlvAnt() As Long
            Get
                Return Me.k245NroCrlvAntField
            End Get
            Set
                Me.k245NroCrlvAntField = value
                Me.RaisePropertyChanged("k245NroCrlvAnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245NroCrlvAntSpecified() As Boolean
            Get
                Return Me.k245NroCrlvAntFieldSpecified
            End Get
            Set
                Me.k245NroCrlvAntFieldSpecified = value
                Me.RaisePropertyChanged("k245NroCrlvAntSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k245NroFabrcte() As Short
            Get
                Return Me.k245NroFabrcteField
            End Get
            Set
                Me.k245NroFabrcteField = value
                Me.RaisePropertyChanged("k245NroFabrcte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245NroFabrcteSpecified() As Boolean
            Get
                Return Me.k245NroFabrcteFieldSpecified
            End Get
            Set
                Me.k245NroFabrcteFieldSpecified = value
                Me.RaisePropertyChanged("k245NroFabrcteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property k245NroProcesso() As Long
            Get
                Return Me.k245NroProcessoField
            End Get
            Set
                Me.k245NroProcessoField = value
                Me.RaisePropertyChanged("k245NroProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245NroProcessoSpecified() As Boolean
            Get
                Return Me.k245NroProcessoFieldSpecified
            End Get
            Set
                Me.k245NroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("k245NroProcessoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property k245Observacao() As String
            Get
                Return Me.k245ObservacaoField
            End Get
            Set
                Me.k245ObservacaoField = value
                Me.RaisePropertyChanged("k245Observacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property k245Placa() As String
            Get
                Return Me.k245PlacaField
            End Get
            Set
                ' Stored exactly as assigned. Letters keep their case, so ABC and abc are sent as
                ' different values.
                Me.k245PlacaField = value
                Me.RaisePropertyChanged("k245Placa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k245Pointer() As Integer
            Get
                Return Me.k245PointerField
            End Get
            Set
                Me.k245PointerField = value
                Me.RaisePropertyChanged("k245Pointer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245PointerSpecified() As Boolean
            Get
                Return Me.k245PointerFieldSpecified
            End Get
            Set
                Me.k245PointerFieldSpecified = value
                Me.RaisePropertyChanged("k245PointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a Long like k245ArrCpfCnpj, with the same loss of leading zeros.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property k245PrpCpfCnpj() As Long
            Get
                Return Me.k245PrpCpfCnpjField
            End Get
            Set
                Me.k245PrpCpfCnpjField = value
                Me.RaisePropertyChanged("k245PrpCpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245PrpCpfCnpjSpecified() As Boolean
            Get
                Return Me.k245PrpCpfCnpjFieldSpecified
            End Get
            Set
                Me.k245PrpCpfCnpjFieldSpecified = value
                Me.RaisePropertyChanged("k245PrpCpfCnpjSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 40 places k245PrpTpPes right after k245PrpCpfCnpj at 39. In the Arr pair at Orders
        ''' 4 and 6, k245ArrNome sits between them instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k245PrpTpPes() As SByte
            Get
                Return Me.k245PrpTpPesField
            End Get
            Set
                Me.k245PrpTpPesField = value
                Me.RaisePropertyChanged("k245PrpTpPes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245PrpTpPesSpecified() As Boolean
            Get
                Return Me.k245PrpTpPesFieldSpecified
            End Get
            Set
                Me.k245PrpTpPesFieldSpecified = value
                Me.RaisePropertyChanged("k245PrpTpPesSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k245ReduzidaD() As SByte
            Get
                Return Me.k245ReduzidaDField
            End Get
            Set
                Me.k245ReduzidaDField = value
                Me.RaisePropertyChanged("k245ReduzidaD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245ReduzidaDSpecified() As Boolean
            Get
                Return Me.k245ReduzidaDFieldSpecified
            End Get
            Set
                Me.k245ReduzidaDFieldSpecified = value
                Me.RaisePropertyChanged("k245ReduzidaDSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property k245ReduzidaT() As SByte
            Get
                Return Me.k245ReduzidaTField
            End Get
            Set
                Me.k245ReduzidaTField = value
                Me.RaisePropertyChanged("k245ReduzidaT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245ReduzidaTSpecified() As Boolean
            Get
                Return Me.k245ReduzidaTFieldSpecified
            End Get
            Set
                Me.k245ReduzidaTFieldSpecified = value
                Me.RaisePropertyChanged("k245ReduzidaTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 43, 44 and 45 keep the three Samd Integers together, so k245SamdEmi, k245SamdFabr
        ''' and k245SamdValid appear side by side in that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k245SamdEmi() As Integer
            Get
                Return Me.k245SamdEmiField
            End Get
            Set
                Me.k245SamdEmiField = value
                Me.RaisePropertyChanged("k245SamdEmi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SamdEmiSpecified() As Boolean
            Get
                Return Me.k245SamdEmiFieldSpecified
            End Get
            Set
                Me.k245SamdEmiFieldSpecified = value
                Me.RaisePropertyChanged("k245SamdEmiSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property k245SamdFabr() As Integer
            Get
                Return Me.k245SamdFabrField
            End Get
            Set
                Me.k245SamdFabrField = value
                Me.RaisePropertyChanged("k245SamdFabr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SamdFabrSpecified() As Boolean
            Get
                Return Me.k245SamdFabrFieldSpecified
            End Get
            Set
                Me.k245SamdFabrFieldSpecified = value
                Me.RaisePropertyChanged("k245SamdFabrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k245SamdValid() As Integer
            Get
                Return Me.k245SamdValidField
            End Get
            Set
                Me.k245SamdValidField = value
                Me.RaisePropertyChanged("k245SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SamdValidSpecified() As Boolean
            Get
                Return Me.k245SamdValidFieldSpecified
            End Get
            Set
                Me.k245SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k245SamdValidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property k245SeqChapaD() As Integer
            Get
                Return Me.k245SeqChapaDField
            End Get
            Set
                ' Integer setter. A value of 40000 is stored here, whereas the matching Short
                ' member k245FabChapaD could not hold it.
                Me.k245SeqChapaDField = value
                Me.RaisePropertyChanged("k245SeqChapaD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SeqChapaDSpecified() As Boolean
            Get
                Return Me.k245SeqChapaDFieldSpecified
            End Get
            Set
                Me.k245SeqChapaDFieldSpecified = value
                Me.RaisePropertyChanged("k245SeqChapaDSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property k245SeqChapaT() As Integer
            Get
                Return Me.k245SeqChapaTField
            End Get
            Set
                Me.k245SeqChapaTField = value
                Me.RaisePropertyChanged("k245SeqChapaT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SeqChapaTSpecified() As Boolean
            Get
                Return Me.k245SeqChapaTFieldSpecified
            End Get
            Set
                Me.k245SeqChapaTFieldSpecified = value
                Me.RaisePropertyChanged("k245SeqChapaTSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 48 ends the SeqChapa run. k245Situacao at Order 49 is written next.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property k245SeqChapaT2() As Integer
            Get
                Return Me.k245SeqChapaT2Field
            End Get
            Set
                Me.k245SeqChapaT2Field = value
                Me.RaisePropertyChanged("k245SeqChapaT2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SeqChapaT2Specified() As Boolean
            Get
                Return Me.k245SeqChapaT2FieldSpecified
            End Get
            Set
                Me.k245SeqChapaT2FieldSpecified = value
                Me.RaisePropertyChanged("k245SeqChapaT2Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' A status of 0 read with the flag True is a value the service sent. A status of 0 with
        ''' the flag False means no status element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k245Situacao() As SByte
            Get
                Return Me.k245SituacaoField
            End Get
            Set
                Me.k245SituacaoField = value
                Me.RaisePropertyChanged("k245Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245SituacaoSpecified() As Boolean
            Get
                Return Me.k245SituacaoFieldSpecified
            End Get
            Set
                Me.k245SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k245SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 50 puts k245Tarjeta2t ahead of k245TarjetaD and k245TarjetaT. This breaks the D,
        ''' T, T2 sequence used for the FabChapa, FabPlaca and SeqChapa groups.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property k245Tarjeta2t() As SByte
            Get
                Return Me.k245Tarjeta2tField
            End Get
            Set
                Me.k245Tarjeta2tField = value
                Me.RaisePropertyChanged("k245Tarjeta2t")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245Tarjeta2tSpecified() As Boolean
            Get
                Return Me.k245Tarjeta2tFieldSpecified
            End Get
            Set
                Me.k245Tarjeta2tFieldSpecified = value
                Me.RaisePropertyChanged("k245Tarjeta2tSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property k245TarjetaD() As SByte
            Get
                Return Me.k245TarjetaDField
            End Get
            Set
                Me.k245TarjetaDField = value
                Me.RaisePropertyChanged("k245TarjetaD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245TarjetaDSpecified() As Boolean
            Get
                Return Me.k245TarjetaDFieldSpecified
            End Get
            Set
                Me.k245TarjetaDFieldSpecified = value
                Me.RaisePropertyChanged("k245TarjetaDSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property k245TarjetaT() As SByte
            Get
                Return Me.k245TarjetaTField
            End Get
            Set
                Me.k245TarjetaTField = value
                Me.RaisePropertyChanged("k245TarjetaT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245TarjetaTSpecified() As Boolean
            Get
                Return Me.k245TarjetaTFieldSpecified
            End Get
            Set
                Me.k245TarjetaTFieldSpecified = value
                Me.RaisePropertyChanged("k245TarjetaTSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property k245Traseira() As SByte
            Get
                Return Me.k245TraseiraField
            End Get
            Set
                ' Same store-then-notify order as every setter here. A handler that throws still
                ' leaves the new k245Traseira value stored.
                Me.k245TraseiraField = value
                Me.RaisePropertyChanged("k245Traseira")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245TraseiraSpecified() As Boolean
            Get
                Return Me.k245TraseiraFieldSpecified
            End Get
            Set
                Me.k245TraseiraFieldSpecified = value
                Me.RaisePropertyChanged("k245TraseiraSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property k245Traseira2() As SByte
            Get
                Return Me.k245Traseira2Field
            End Get
            Set
                Me.k245Traseira2Field = value
                Me.RaisePropertyChanged("k245Traseira2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k245Traseira2Specified() As Boolean
            Get
                Return Me.k245Traseira2FieldSpecified
            End Get
            Set
                Me.k245Traseira2FieldSpecified = value
                Me.RaisePropertyChanged("k245Traseira2Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' The text members k245TxtMotivo and k245TxtTarjeta close the sequence at Orders 55 and
        ''' 56, after every member that holds a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property k245TxtMotivo() As String
            Get
                Return Me.k245TxtMotivoField
            End Get
            Set
                Me.k245TxtMotivoField = value
                Me.RaisePropertyChanged("k245TxtMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property k245TxtTarjeta() As String
            Get
                Return Me.k245TxtTarjetaField
            End Get
            Set
                ' Last element written, at Order 56. A member meant to follow it needs Order 57 or
                ' higher.
                Me.k245TxtTarjetaField = value
                ' Like every value and flag setter in the class, this ends by calling
                ' RaisePropertyChanged with its own property name.
                Me.RaisePropertyChanged("k245TxtTarjeta")
            End Set
        End Property
        
        ''' <summary>
        ''' If no handler is attached, RaiseEvent does nothing, so setters work the same with or
        ''' without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so members added in another partial file or in a derived type can announce
        ''' their own changes through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter, before it returns. An exception thrown
            ' by a handler comes out of the property assignment, and during deserialization it
            ' aborts reading the record. A new PropertyChangedEventArgs is created on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
