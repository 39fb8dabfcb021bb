Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' This class is tool output generated from the service contract. Hand edits are overwritten
    ''' when the web reference is updated. Names, CLR types and Order values must keep matching the
    ''' service schema, because elements are matched by name. The class carries 50 elements, Order 0
    ''' to 49: 40 value types each paired with a Specified flag, plus 8 strings and 2 nested objects
    ''' without one. These are backed by 90 private fields. DebuggerStepThrough makes the debugger
    ''' step over the accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class habRenachED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' dadosSessao and individuoED are reference types and have no Specified flag. When one is
        ''' Nothing the serializer omits its element. A reply lacking the element leaves the
        ''' property Nothing, so callers must check for Nothing before reading its members.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Backs individuoED, the child at Order 1. The class declares no constructor, so
        ''' XmlSerializer creates instances through the implicit public parameterless one when it
        ''' reads a reply. A constructor with parameters added here would need a parameterless one
        ''' declared beside it, or reading a reply would fail.
        ''' </summary>
        Private individuoEDField As individuoED
        
        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127, and a value outside it cannot be stored.
        ''' Converting a larger Integer with CSByte throws OverflowException at the conversion,
        ''' before the setter runs.
        ''' </summary>
        Private k161AguardaCpfField As SByte
        
        ''' <summary>
        ''' Every Specified field starts False. A freshly created instance therefore sends none of
        ''' its 40 value-type elements until each flag is set.
        ''' </summary>
        Private k161AguardaCpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k161AprovFoto, one of 16 SByte fields in the class. Like each of them it holds 0,
        ''' the default for the type, until a caller or the serializer assigns it. That 0 is sent
        ''' only once the paired flag is True.
        ''' </summary>
        Private k161AprovFotoField As SByte
        
        ''' <summary>
        ''' The serializer never reads this field directly. It looks for the public property named
        ''' k161AprovFotoSpecified, which is the element name plus Specified, and checks that
        ''' property before it writes the element at Order 3.
        ''' </summary>
        Private k161AprovFotoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field for k161AtivRemun. A reply whose element text is a number outside -128 to 127
        ''' cannot be stored here. Reading the whole object then fails rather than truncating the
        ''' value.
        ''' </summary>
        Private k161AtivRemunField As SByte
        
        Private k161AtivRemunFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field for k161AutorJudic, written at Order 5 between k161AtivRemun and the first string,
        ''' k161CategAnt.
        ''' </summary>
        Private k161AutorJudicField As SByte
        
        ''' <summary>
        ''' Starts False, so k161AutorJudic stays out of a new request until this flag is set
        ''' through k161AutorJudicSpecified.
        ''' </summary>
        Private k161AutorJudicFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings have no Specified flag either. Nothing leaves the element out, and any other
        ''' value is sent as element text. A reply without the element leaves the property Nothing.
        ''' </summary>
        Private k161CategAntField As String
        
        ''' <summary>
        ''' Backs k161CategPret at Order 7. Like the other strings it needs no flag, because Nothing
        ''' already marks the element as absent, both when sending and after a reply.
        ''' </summary>
        Private k161CategPretField As String
        
        ''' <summary>
        ''' Integer maps to xs:int, range -2147483648 to 2147483647.
        ''' </summary>
        Private k161CodApreenField As Integer
        
        ''' <summary>
        ''' Flag for k161CodApreen. After a reply it is True for each element that arrived. An
        ''' object received from the service and then reused for a new request therefore sends that
        ''' element back unless the flag is cleared first.
        ''' </summary>
        Private k161CodApreenFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161CodCliAtu, k161CodCliIni and k161CodCliente are three consecutive string fields,
        ''' sent at Orders 9, 10 and 11 whenever they are not Nothing. The class checks neither
        ''' their length nor their content.
        ''' </summary>
        Private k161CodCliAtuField As String
        
        Private k161CodCliIniField As String
        
        Private k161CodClienteField As String
        
        ''' <summary>
        ''' k161CodIndiv is an Integer at Order 12, directly after the three string codes. Its own
        ''' flag follows it.
        ''' </summary>
        Private k161CodIndivField As Integer
        
        ''' <summary>
        ''' Setting this flag to True while k161CodIndiv is still 0 sends
        ''' &lt;k161CodIndiv&gt;0&lt;/k161CodIndiv&gt;. A caller that forgets to set the value
        ''' therefore sends a zero instead of leaving the element out.
        ''' </summary>
        Private k161CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161CodOperador is the only Long here (xs:long), while every other numeric code is
        ''' Integer. Copying it into an Integer overflows for values above 2147483647.
        ''' </summary>
        Private k161CodOperadorField As Long
        
        ''' <summary>
        ''' The Long code follows the same presence rule as the Integer codes. The width of the
        ''' value plays no part, and only this flag decides whether Order 13 is written.
        ''' </summary>
        Private k161CodOperadorFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161CodPagto, k161CodTarifa and k161CombServ are Integer codes, each paired with its own
        ''' flag. Setting the codes without their flags sends none of them.
        ''' </summary>
        Private k161CodPagtoField As Integer
        
        ''' <summary>
        ''' Flag for k161CodPagto at Order 14. It is independent of the flags of k161CodTarifa and
        ''' k161CombServ, so each of the three codes can be sent or left out on its own.
        ''' </summary>
        Private k161CodPagtoFieldSpecified As Boolean
        
        Private k161CodTarifaField As Integer
        
        Private k161CodTarifaFieldSpecified As Boolean
        
        Private k161CombServField As Integer
        
        Private k161CombServFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161CursoAtu opens a run of five SByte fields, k161CursoAtu to k161EnderCorr at Orders
        ''' 17 to 21, each paired with a flag of its own.
        ''' </summary>
        Private k161CursoAtuField As SByte
        
        Private k161CursoAtuFieldSpecified As Boolean
        
        Private k161DesabilitadoField As SByte
        
        Private k161DesabilitadoFieldSpecified As Boolean
        
        Private k161EmiteCnhField As SByte
        
        ''' <summary>
        ''' Flag for k161EmiteCnh. It starts False, so a value assigned without it is held in memory
        ''' and reported to listeners but never reaches the XML.
        ''' </summary>
        Private k161EmiteCnhFieldSpecified As Boolean
        
        Private k161EncVencField As SByte
        
        Private k161EncVencFieldSpecified As Boolean
        
        Private k161EnderCorrField As SByte
        
        Private k161EnderCorrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the SByte fields around it, k161ExercPagto is an Integer. A value such as 1000
        ''' fits here, although it would overflow an SByte.
        ''' </summary>
        Private k161ExercPagtoField As Integer
        
        Private k161ExercPagtoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161FRenachAnt is a string at Order 23 between two value types. When it is Nothing its
        ''' slot is skipped, and k161ExercPagto and k161Filler keep their places around it.
        ''' </summary>
        Private k161FRenachAntField As String
        
        ''' <summary>
        ''' k161Filler gets no special handling. It is an SByte at Order 24 with its own flag,
        ''' serialized like every other single-byte field.
        ''' </summary>
        Private k161FillerField As SByte
        
        Private k161FillerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k161FormRenach, the seventh of the eight strings, which takes Order 25.
        ''' </summary>
        Private k161FormRenachField As String
        
        ''' <summary>
        ''' k161HmsInscr and k161HmsTrans are Integer fields at Orders 26 and 27. Each is sent only
        ''' when its own flag is True.
        ''' </summary>
        Private k161HmsInscrField As Integer
        
        Private k161HmsInscrFieldSpecified As Boolean
        
        Private k161HmsTransField As Integer
        
        Private k161HmsTransFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte field for k161IndRemun at Order 28, limited to -128 to 127 like the other
        ''' single-byte fields.
        ''' </summary>
        Private k161IndRemunField As SByte
        
        Private k161IndRemunFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161LoteGrafica is an Integer at Order 29, the last value type before the two Short
        ''' fields.
        ''' </summary>
        Private k161LoteGraficaField As Integer
        
        Private k161LoteGraficaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, range -32768 to 32767. It is used only by k161MotivoDisp and
        ''' k161OrigemPagto.
        ''' </summary>
        Private k161MotivoDispField As Short
        
        Private k161MotivoDispFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Short field, behind k161OrigemPagto at Order 31. Converting an Integer above
        ''' 32767, such as 40000, with CShort throws OverflowException before the setter is reached.
        ''' </summary>
        Private k161OrigemPagtoField As Short
        
        Private k161OrigemPagtoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161PendPagto and k161PgEmissao are SByte fields at Orders 32 and 33, each with its own
        ''' flag.
        ''' </summary>
        Private k161PendPagtoField As SByte
        
        Private k161PendPagtoFieldSpecified As Boolean
        
        Private k161PgEmissaoField As SByte
        
        Private k161PgEmissaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k161RenachAprov at Order 34, the last of the eight strings. Every element after it
        ''' is a value type paired with a flag.
        ''' </summary>
        Private k161RenachAprovField As String
        
        ''' <summary>
        ''' k161SamdBloq opens eight consecutive Integer fields with the k161Samd prefix, at Orders
        ''' 35 to 42. Each is paired with a flag that starts False.
        ''' </summary>
        Private k161SamdBloqField As Integer
        
        Private k161SamdBloqFieldSpecified As Boolean
        
        Private k161SamdEncerField As Integer
        
        Private k161SamdEncerFieldSpecified As Boolean
        
        Private k161SamdGraficaField As Integer
        
        Private k161SamdGraficaFieldSpecified As Boolean
        
        Private k161SamdInscrField As Integer
        
        Private k161SamdInscrFieldSpecified As Boolean
        
        Private k161SamdRemAbnField As Integer
        
        Private k161SamdRemAbnFieldSpecified As Boolean
        
        Private k161SamdRemunField As Integer
        
        Private k161SamdRemunFieldSpecified As Boolean
        
        Private k161SamdTransField As Integer
        
        Private k161SamdTransFieldSpecified As Boolean
        
        Private k161SamdUltAltField As Integer
        
        Private k161SamdUltAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161SeqBenef, k161SeqEtapa, k161SeqTexto and k161SeqUniPena follow as four Integer
        ''' fields at Orders 43 to 46.
        ''' </summary>
        Private k161SeqBenefField As Integer
        
        Private k161SeqBenefFieldSpecified As Boolean
        
        Private k161SeqEtapaField As Integer
        
        Private k161SeqEtapaFieldSpecified As Boolean
        
        Private k161SeqTextoField As Integer
        
        Private k161SeqTextoFieldSpecified As Boolean
        
        Private k161SeqUniPenaField As Integer
        
        Private k161SeqUniPenaFieldSpecified As Boolean
        
        Private k161SituacaoField As SByte
        
        Private k161SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k161SolEmissao and k161Venc10anos close the class as two SByte fields at Orders 48 and
        ''' 49.
        ''' </summary>
        Private k161SolEmissaoField As SByte
        
        Private k161SolEmissaoFieldSpecified As Boolean
        
        Private k161Venc10anosField As SByte
        
        ''' <summary>
        ''' Last flag of the class, for the element at Order 49. The 40 flags match the 40
        ''' value-type elements one to one: 16 SByte, 21 Integer, 2 Short and 1 Long.
        ''' </summary>
        Private k161Venc10anosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 fixes dadosSessao as the first child in the XML. Once any serialized member
        ''' carries Order, XmlSerializer requires it on every element member and throws
        ''' InvalidOperationException when it builds the serializer otherwise. A new element
        ''' therefore also needs an Order value. The numbers, not the source order of the
        ''' properties, decide the output order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The getter adds no logic. It returns whatever the setter or the serializer last
                ' stored, and that is exactly what the serializer writes at Order 0.
                Return Me.dadosSessaoField
            End Get
            Set
                ' XmlSerializer fills a received object through these setters, so each element
                ' read raises a notification. This happens before any caller could have subscribed
                ' to the new instance.
                Me.dadosSessaoField = value
                ' The literal must equal the property name exactly. Listeners such as Windows
                ' Forms bindings match on this string, and a mismatch leaves them without an
                ' update and raises no error.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 makes individuoED always follow dadosSessao on the wire. Swapping the two
        ''' numbers changes the sequence the service receives, even if the property blocks stay
        ''' where they are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property individuoED() As individuoED
            Get
                Return Me.individuoEDField
            End Get
            Set
                ' Like every setter here, this stores the reference as given, without a check or a
                ' copy. Later changes made to the same individuoED object are serialized too, but
                ' this class raises no notification for them.
                Me.individuoEDField = value
                ' Raised after the field is assigned, so a handler that reads individuoED sees the
                ' new value, not the old one.
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes this child in no namespace, although the type itself carries the
        ''' namespace from its XmlType attribute. The same holds for every element of the class.
        ''' Changing it would move the elements into the type's namespace, and they would no longer
        ''' match the names the schema declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k161AguardaCpf() As SByte
            Get
                ' The getter ignores the flag. It returns the stored SByte even while
                ' k161AguardaCpfSpecified is False and the element would not be sent.
                Return Me.k161AguardaCpfField
            End Get
            Set
                ' Assigning the value never touches k161AguardaCpfSpecified, so a caller that sets
                ' only this property sends nothing for it. Both must be set. The order between the
                ' two assignments changes only the order of the two notifications, not the XML.
                Me.k161AguardaCpfField = value
                ' The event carries only the property name. A handler that needs the value reads
                ' it back through the getter, which already returns the new one.
                Me.RaisePropertyChanged("k161AguardaCpf")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes k161AguardaCpf only while this flag is True. When it is False the
        ''' element is left out of the message, whatever value the property holds. On receipt the
        ''' serializer sets the flag to True when the element is present and leaves it False when
        ''' the element is absent. XmlIgnore keeps the flag itself from being written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AguardaCpfSpecified() As Boolean
            Get
                Return Me.k161AguardaCpfFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, under the name ending in Specified,
                ' separate from the value's notification. A listener that tracks what will be sent
                ' must watch both names.
                Me.k161AguardaCpfFieldSpecified = value
                Me.RaisePropertyChanged("k161AguardaCpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161AprovFoto at Order 3 uses the same value-and-flag pair as k161AguardaCpf. With the
        ''' value 1 and k161AprovFotoSpecified True, the message carries
        ''' &lt;k161AprovFoto&gt;1&lt;/k161AprovFoto&gt;. With the flag False, nothing is written
        ''' for Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k161AprovFoto() As SByte
            Get
                Return Me.k161AprovFotoField
            End Get
            Set
                Me.k161AprovFotoField = value
                Me.RaisePropertyChanged("k161AprovFoto")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs this flag with k161AprovFoto by name alone. Renaming either
        ''' property breaks the pairing, and the value is then written every time, even when it was
        ''' never set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AprovFotoSpecified() As Boolean
            Get
                Return Me.k161AprovFotoFieldSpecified
            End Get
            Set
                Me.k161AprovFotoFieldSpecified = value
                Me.RaisePropertyChanged("k161AprovFotoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' xs:byte is signed, so a value such as -1 is written as
        ''' &lt;k161AtivRemun&gt;-1&lt;/k161AtivRemun&gt; and read back as -1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k161AtivRemun() As SByte
            Get
                Return Me.k161AtivRemunField
            End Get
            Set
                Me.k161AtivRemunField = value
                Me.RaisePropertyChanged("k161AtivRemun")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag after a send leaves k161AtivRemun unchanged. Setting the flag True
        ''' again later resends the earlier value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AtivRemunSpecified() As Boolean
            Get
                Return Me.k161AtivRemunFieldSpecified
            End Get
            Set
                Me.k161AtivRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161AtivRemunSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161AutorJudic at Order 5 is the last value type before the strings at Orders 6 and 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k161AutorJudic() As SByte
            Get
                Return Me.k161AutorJudicField
            End Get
            Set
                Me.k161AutorJudicField = value
                Me.RaisePropertyChanged("k161AutorJudic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AutorJudicSpecified() As Boolean
            Get
                Return Me.k161AutorJudicFieldSpecified
            End Get
            Set
                Me.k161AutorJudicFieldSpecified = value
                Me.RaisePropertyChanged("k161AutorJudicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161CategAnt at Order 6 has no flag. The serializer writes it whenever the reference is
        ''' not Nothing, so assigning Nothing is the only way to leave it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k161CategAnt() As String
            Get
                Return Me.k161CategAntField
            End Get
            Set
                ' The string is stored as given, without trimming or checks. Characters such as <
                ' or & are escaped by the XML writer when the element is written.
                Me.k161CategAntField = value
                Me.RaisePropertyChanged("k161CategAnt")
            End Set
        End Property
        
        ''' <summary>
        ''' Directly follows k161CategAnt. When both are set, they appear as adjacent elements in
        ''' that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k161CategPret() As String
            Get
                Return Me.k161CategPretField
            End Get
            Set
                Me.k161CategPretField = value
                Me.RaisePropertyChanged("k161CategPret")
            End Set
        End Property
        
        ''' <summary>
        ''' After a reply, 0 here with k161CodApreenSpecified False means the element was absent,
        ''' not that the code is 0. Check the flag before using the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k161CodApreen() As Integer
            Get
                Return Me.k161CodApreenField
            End Get
            Set
                Me.k161CodApreenField = value
                Me.RaisePropertyChanged("k161CodApreen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodApreenSpecified() As Boolean
            Get
                Return Me.k161CodApreenFieldSpecified
            End Get
            Set
                Me.k161CodApreenFieldSpecified = value
                Me.RaisePropertyChanged("k161CodApreenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' First of three consecutive strings at Orders 9 to 11. Each is written or skipped on its
        ''' own, depending only on whether it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k161CodCliAtu() As String
            Get
                Return Me.k161CodCliAtuField
            End Get
            Set
                Me.k161CodCliAtuField = value
                Me.RaisePropertyChanged("k161CodCliAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k161CodCliIni() As String
            Get
                Return Me.k161CodCliIniField
            End Get
            Set
                Me.k161CodCliIniField = value
                Me.RaisePropertyChanged("k161CodCliIni")
            End Set
        End Property
        
        ''' <summary>
        ''' k161CodCliente at Order 11 ends that run of strings, and the Integer k161CodIndiv
        ''' follows at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k161CodCliente() As String
            Get
                Return Me.k161CodClienteField
            End Get
            Set
                Me.k161CodClienteField = value
                Me.RaisePropertyChanged("k161CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k161CodIndiv() As Integer
            Get
                Return Me.k161CodIndivField
            End Get
            Set
                ' Like the other value setters, this one accepts any Integer. The full xs:int
                ' range, negative numbers included, is stored and later written without a check.
                Me.k161CodIndivField = value
                Me.RaisePropertyChanged("k161CodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodIndivSpecified() As Boolean
            Get
                Return Me.k161CodIndivFieldSpecified
            End Get
            Set
                Me.k161CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k161CodIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:long at Order 13. A value such as 3000000000 round-trips here, although it
        ''' would not fit the Integer properties around it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k161CodOperador() As Long
            Get
                Return Me.k161CodOperadorField
            End Get
            Set
                ' Assigning an Integer to this Long property widens implicitly and cannot
                ' overflow. Only copying the value the other way can fail.
                Me.k161CodOperadorField = value
                Me.RaisePropertyChanged("k161CodOperador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodOperadorSpecified() As Boolean
            Get
                Return Me.k161CodOperadorFieldSpecified
            End Get
            Set
                Me.k161CodOperadorFieldSpecified = value
                Me.RaisePropertyChanged("k161CodOperadorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161CodPagto at Order 14 is the first of three Integer codes, which run through
        ''' k161CombServ at Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k161CodPagto() As Integer
            Get
                Return Me.k161CodPagtoField
            End Get
            Set
                Me.k161CodPagtoField = value
                Me.RaisePropertyChanged("k161CodPagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodPagtoSpecified() As Boolean
            Get
                Return Me.k161CodPagtoFieldSpecified
            End Get
            Set
                Me.k161CodPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161CodPagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This setter changes what k161CodTarifa holds but never whether it is sent. The worked
        ''' case on k161CodTarifaSpecified shows the flag making that decision.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k161CodTarifa() As Integer
            Get
                Return Me.k161CodTarifaField
            End Get
            Set
                Me.k161CodTarifaField = value
                Me.RaisePropertyChanged("k161CodTarifa")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: k161CodTarifa = 0 with this flag False sends no element at all. With the
        ''' flag True it sends &lt;k161CodTarifa&gt;0&lt;/k161CodTarifa&gt;. The flag, not the
        ''' value, tells the service whether a tariff code was given.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodTarifaSpecified() As Boolean
            Get
                Return Me.k161CodTarifaFieldSpecified
            End Get
            Set
                Me.k161CodTarifaFieldSpecified = value
                Me.RaisePropertyChanged("k161CodTarifaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161CombServ at Order 16 closes the three Integer codes. The SByte run that starts with
        ''' k161CursoAtu follows it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k161CombServ() As Integer
            Get
                Return Me.k161CombServField
            End Get
            Set
                Me.k161CombServField = value
                Me.RaisePropertyChanged("k161CombServ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CombServSpecified() As Boolean
            Get
                Return Me.k161CombServFieldSpecified
            End Get
            Set
                Me.k161CombServFieldSpecified = value
                Me.RaisePropertyChanged("k161CombServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161CursoAtu at Order 17. Value and flag are set by two separate calls with no lock. A
        ''' serialization on another thread must not run between them if both are meant to go out
        ''' together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k161CursoAtu() As SByte
            Get
                Return Me.k161CursoAtuField
            End Get
            Set
                Me.k161CursoAtuField = value
                Me.RaisePropertyChanged("k161CursoAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CursoAtuSpecified() As Boolean
            Get
                Return Me.k161CursoAtuFieldSpecified
            End Get
            Set
                Me.k161CursoAtuFieldSpecified = value
                Me.RaisePropertyChanged("k161CursoAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161Desabilitado at Order 18 is an SByte, not a Boolean. Any value from -128 to 127 is
        ''' accepted and sent as a number, not as true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k161Desabilitado() As SByte
            Get
                Return Me.k161DesabilitadoField
            End Get
            Set
                Me.k161DesabilitadoField = value
                Me.RaisePropertyChanged("k161Desabilitado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161DesabilitadoSpecified() As Boolean
            Get
                Return Me.k161DesabilitadoFieldSpecified
            End Get
            Set
                Me.k161DesabilitadoFieldSpecified = value
                Me.RaisePropertyChanged("k161DesabilitadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161EmiteCnh at Order 19. A value set here is sent only after k161EmiteCnhSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k161EmiteCnh() As SByte
            Get
                Return Me.k161EmiteCnhField
            End Get
            Set
                Me.k161EmiteCnhField = value
                Me.RaisePropertyChanged("k161EmiteCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EmiteCnhSpecified() As Boolean
            Get
                Return Me.k161EmiteCnhFieldSpecified
            End Get
            Set
                Me.k161EmiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("k161EmiteCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k161EncVenc() As SByte
            Get
                Return Me.k161EncVencField
            End Get
            Set
                Me.k161EncVencField = value
                Me.RaisePropertyChanged("k161EncVenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EncVencSpecified() As Boolean
            Get
                Return Me.k161EncVencFieldSpecified
            End Get
            Set
                Me.k161EncVencFieldSpecified = value
                Me.RaisePropertyChanged("k161EncVencSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161EnderCorr at Order 21 ends the run of five SByte elements that began with
        ''' k161CursoAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k161EnderCorr() As SByte
            Get
                Return Me.k161EnderCorrField
            End Get
            Set
                Me.k161EnderCorrField = value
                Me.RaisePropertyChanged("k161EnderCorr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EnderCorrSpecified() As Boolean
            Get
                Return Me.k161EnderCorrFieldSpecified
            End Get
            Set
                Me.k161EnderCorrFieldSpecified = value
                Me.RaisePropertyChanged("k161EnderCorrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161ExercPagto at Order 22, written as xs:int. Its flag decides whether it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k161ExercPagto() As Integer
            Get
                Return Me.k161ExercPagtoField
            End Get
            Set
                Me.k161ExercPagtoField = value
                Me.RaisePropertyChanged("k161ExercPagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161ExercPagtoSpecified() As Boolean
            Get
                Return Me.k161ExercPagtoFieldSpecified
            End Get
            Set
                Me.k161ExercPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161ExercPagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23 belongs to this string even while it is Nothing, so the numbers of the elements
        ''' after it never shift.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k161FRenachAnt() As String
            Get
                Return Me.k161FRenachAntField
            End Get
            Set
                Me.k161FRenachAntField = value
                Me.RaisePropertyChanged("k161FRenachAnt")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a value here while it will not be sent still raises PropertyChanged. A bound
        ''' control therefore updates even though the message is unaffected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k161Filler() As SByte
            Get
                Return Me.k161FillerField
            End Get
            Set
                Me.k161FillerField = value
                Me.RaisePropertyChanged("k161Filler")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161FillerSpecified() As Boolean
            Get
                Return Me.k161FillerFieldSpecified
            End Get
            Set
                Me.k161FillerFieldSpecified = value
                Me.RaisePropertyChanged("k161FillerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161FormRenach at Order 25 sits between the SByte k161Filler and the Integer
        ''' k161HmsInscr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k161FormRenach() As String
            Get
                Return Me.k161FormRenachField
            End Get
            Set
                Me.k161FormRenachField = value
                Me.RaisePropertyChanged("k161FormRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' k161HmsInscr at Order 26, an Integer sent only while k161HmsInscrSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k161HmsInscr() As Integer
            Get
                Return Me.k161HmsInscrField
            End Get
            Set
                Me.k161HmsInscrField = value
                Me.RaisePropertyChanged("k161HmsInscr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161HmsInscrSpecified() As Boolean
            Get
                Return Me.k161HmsInscrFieldSpecified
            End Get
            Set
                Me.k161HmsInscrFieldSpecified = value
                Me.RaisePropertyChanged("k161HmsInscrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161HmsTrans at Order 27 follows k161HmsInscr. The two flags are independent, so either
        ''' element can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property k161HmsTrans() As Integer
            Get
                Return Me.k161HmsTransField
            End Get
            Set
                Me.k161HmsTransField = value
                Me.RaisePropertyChanged("k161HmsTrans")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161HmsTransSpecified() As Boolean
            Get
                Return Me.k161HmsTransFieldSpecified
            End Get
            Set
                Me.k161HmsTransFieldSpecified = value
                Me.RaisePropertyChanged("k161HmsTransSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161IndRemun at Order 28 returns to the single-byte range of -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k161IndRemun() As SByte
            Get
                Return Me.k161IndRemunField
            End Get
            Set
                Me.k161IndRemunField = value
                Me.RaisePropertyChanged("k161IndRemun")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161IndRemunSpecified() As Boolean
            Get
                Return Me.k161IndRemunFieldSpecified
            End Get
            Set
                Me.k161IndRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161IndRemunSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161LoteGrafica at Order 29 accepts the whole Integer range, including negative values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property k161LoteGrafica() As Integer
            Get
                Return Me.k161LoteGraficaField
            End Get
            Set
                Me.k161LoteGraficaField = value
                Me.RaisePropertyChanged("k161LoteGrafica")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161LoteGraficaSpecified() As Boolean
            Get
                Return Me.k161LoteGraficaFieldSpecified
            End Get
            Set
                Me.k161LoteGraficaFieldSpecified = value
                Me.RaisePropertyChanged("k161LoteGraficaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:short at Order 30. A reply value of 40000 for this element exceeds 32767,
        ''' so reading the object fails instead of storing a truncated number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k161MotivoDisp() As Short
            Get
                Return Me.k161MotivoDispField
            End Get
            Set
                Me.k161MotivoDispField = value
                Me.RaisePropertyChanged("k161MotivoDisp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161MotivoDispSpecified() As Boolean
            Get
                Return Me.k161MotivoDispFieldSpecified
            End Get
            Set
                Me.k161MotivoDispFieldSpecified = value
                Me.RaisePropertyChanged("k161MotivoDispSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161OrigemPagto at Order 31 is the other Short element, with the same range of -32768 to
        ''' 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k161OrigemPagto() As Short
            Get
                Return Me.k161OrigemPagtoField
            End Get
            Set
                Me.k161OrigemPagtoField = value
                Me.RaisePropertyChanged("k161OrigemPagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161OrigemPagtoSpecified() As Boolean
            Get
                Return Me.k161OrigemPagtoFieldSpecified
            End Get
            Set
                Me.k161OrigemPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161OrigemPagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161PendPagto at Order 32. After a reply, its flag shows whether the element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property k161PendPagto() As SByte
            Get
                Return Me.k161PendPagtoField
            End Get
            Set
                Me.k161PendPagtoField = value
                Me.RaisePropertyChanged("k161PendPagto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161PendPagtoSpecified() As Boolean
            Get
                Return Me.k161PendPagtoFieldSpecified
            End Get
            Set
                Me.k161PendPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161PendPagtoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161PgEmissao at Order 33 is the last SByte before the final string, k161RenachAprov.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property k161PgEmissao() As SByte
            Get
                Return Me.k161PgEmissaoField
            End Get
            Set
                Me.k161PgEmissaoField = value
                Me.RaisePropertyChanged("k161PgEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161PgEmissaoSpecified() As Boolean
            Get
                Return Me.k161PgEmissaoFieldSpecified
            End Get
            Set
                Me.k161PgEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("k161PgEmissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161RenachAprov at Order 34 is written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k161RenachAprov() As String
            Get
                Return Me.k161RenachAprovField
            End Get
            Set
                Me.k161RenachAprovField = value
                Me.RaisePropertyChanged("k161RenachAprov")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SamdBloq at Order 35 opens the eight k161Samd Integer elements. Each has its own
        ''' flag, so any subset can be sent by setting only those flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property k161SamdBloq() As Integer
            Get
                Return Me.k161SamdBloqField
            End Get
            Set
                Me.k161SamdBloqField = value
                Me.RaisePropertyChanged("k161SamdBloq")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: set only k161SamdBloqSpecified and k161SamdTransSpecified to True, with
        ''' values 7 and 9. The message then carries just &lt;k161SamdBloq&gt;7&lt;/k161SamdBloq&gt;
        ''' followed by &lt;k161SamdTrans&gt;9&lt;/k161SamdTrans&gt;, with nothing for Orders 36 to
        ''' 40 between them.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdBloqSpecified() As Boolean
            Get
                Return Me.k161SamdBloqFieldSpecified
            End Get
            Set
                Me.k161SamdBloqFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdBloqSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property k161SamdEncer() As Integer
            Get
                Return Me.k161SamdEncerField
            End Get
            Set
                Me.k161SamdEncerField = value
                Me.RaisePropertyChanged("k161SamdEncer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdEncerSpecified() As Boolean
            Get
                Return Me.k161SamdEncerFieldSpecified
            End Get
            Set
                Me.k161SamdEncerFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdEncerSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property k161SamdGrafica() As Integer
            Get
                Return Me.k161SamdGraficaField
            End Get
            Set
                Me.k161SamdGraficaField = value
                Me.RaisePropertyChanged("k161SamdGrafica")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdGraficaSpecified() As Boolean
            Get
                Return Me.k161SamdGraficaFieldSpecified
            End Get
            Set
                Me.k161SamdGraficaFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdGraficaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k161SamdInscr() As Integer
            Get
                Return Me.k161SamdInscrField
            End Get
            Set
                Me.k161SamdInscrField = value
                Me.RaisePropertyChanged("k161SamdInscr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdInscrSpecified() As Boolean
            Get
                Return Me.k161SamdInscrFieldSpecified
            End Get
            Set
                Me.k161SamdInscrFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdInscrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SamdRemAbn at Order 39 and k161SamdRemun at Order 40 have similar names but separate
        ''' fields and flags, so setting one never affects the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property k161SamdRemAbn() As Integer
            Get
                Return Me.k161SamdRemAbnField
            End Get
            Set
                Me.k161SamdRemAbnField = value
                Me.RaisePropertyChanged("k161SamdRemAbn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdRemAbnSpecified() As Boolean
            Get
                Return Me.k161SamdRemAbnFieldSpecified
            End Get
            Set
                Me.k161SamdRemAbnFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdRemAbnSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k161SamdRemun() As Integer
            Get
                Return Me.k161SamdRemunField
            End Get
            Set
                Me.k161SamdRemunField = value
                Me.RaisePropertyChanged("k161SamdRemun")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdRemunSpecified() As Boolean
            Get
                Return Me.k161SamdRemunFieldSpecified
            End Get
            Set
                Me.k161SamdRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdRemunSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k161SamdTrans() As Integer
            Get
                Return Me.k161SamdTransField
            End Get
            Set
                Me.k161SamdTransField = value
                Me.RaisePropertyChanged("k161SamdTrans")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdTransSpecified() As Boolean
            Get
                Return Me.k161SamdTransFieldSpecified
            End Get
            Set
                Me.k161SamdTransFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdTransSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SamdUltAlt at Order 42 closes the k161Samd run.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property k161SamdUltAlt() As Integer
            Get
                Return Me.k161SamdUltAltField
            End Get
            Set
                Me.k161SamdUltAltField = value
                Me.RaisePropertyChanged("k161SamdUltAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdUltAltSpecified() As Boolean
            Get
                Return Me.k161SamdUltAltFieldSpecified
            End Get
            Set
                Me.k161SamdUltAltFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdUltAltSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SeqBenef at Order 43 starts the four k161Seq Integer elements, which run to Order
        ''' 46.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k161SeqBenef() As Integer
            Get
                Return Me.k161SeqBenefField
            End Get
            Set
                Me.k161SeqBenefField = value
                Me.RaisePropertyChanged("k161SeqBenef")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqBenefSpecified() As Boolean
            Get
                Return Me.k161SeqBenefFieldSpecified
            End Get
            Set
                Me.k161SeqBenefFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqBenefSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property k161SeqEtapa() As Integer
            Get
                Return Me.k161SeqEtapaField
            End Get
            Set
                Me.k161SeqEtapaField = value
                Me.RaisePropertyChanged("k161SeqEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqEtapaSpecified() As Boolean
            Get
                Return Me.k161SeqEtapaFieldSpecified
            End Get
            Set
                Me.k161SeqEtapaFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqEtapaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k161SeqTexto() As Integer
            Get
                Return Me.k161SeqTextoField
            End Get
            Set
                Me.k161SeqTextoField = value
                Me.RaisePropertyChanged("k161SeqTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqTextoSpecified() As Boolean
            Get
                Return Me.k161SeqTextoFieldSpecified
            End Get
            Set
                Me.k161SeqTextoFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqTextoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SeqUniPena at Order 46 is the last Integer element, and only SByte elements follow
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property k161SeqUniPena() As Integer
            Get
                Return Me.k161SeqUniPenaField
            End Get
            Set
                Me.k161SeqUniPenaField = value
                Me.RaisePropertyChanged("k161SeqUniPena")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqUniPenaSpecified() As Boolean
            Get
                Return Me.k161SeqUniPenaFieldSpecified
            End Get
            Set
                Me.k161SeqUniPenaFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqUniPenaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161Situacao is an SByte like the other single-byte fields, so any status value must lie
        ''' within -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property k161Situacao() As SByte
            Get
                Return Me.k161SituacaoField
            End Get
            Set
                ' Any SByte is accepted. The setter does not limit the status to particular
                ' values.
                Me.k161SituacaoField = value
                Me.RaisePropertyChanged("k161Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SituacaoSpecified() As Boolean
            Get
                Return Me.k161SituacaoFieldSpecified
            End Get
            Set
                Me.k161SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k161SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k161SolEmissao at Order 48 is the second-to-last element of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property k161SolEmissao() As SByte
            Get
                Return Me.k161SolEmissaoField
            End Get
            Set
                Me.k161SolEmissaoField = value
                Me.RaisePropertyChanged("k161SolEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SolEmissaoSpecified() As Boolean
            Get
                Return Me.k161SolEmissaoFieldSpecified
            End Get
            Set
                Me.k161SolEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("k161SolEmissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=49 is the last position in the sequence. An element appended to the end of the
        ''' schema sequence continues at 50.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k161Venc10anos() As SByte
            Get
                ' In an instance the serializer creates from a reply, this holds the received
                ' value when the element was present, or 0 when it was absent.
                Return Me.k161Venc10anosField
            End Get
            Set
                Me.k161Venc10anosField = value
                Me.RaisePropertyChanged("k161Venc10anos")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, False here omits k161Venc10anos from the message. Without this
        ''' flag, a 0 read back cannot be told apart from a missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161Venc10anosSpecified() As Boolean
            Get
                ' Last getter of the class. Like the others it only returns the field, so reading
                ' it raises no notification.
                Return Me.k161Venc10anosFieldSpecified
            End Get
            Set
                Me.k161Venc10anosFieldSpecified = value
                Me.RaisePropertyChanged("k161Venc10anosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets a Windows Forms BindingSource or bound control
        ''' refresh when any property is assigned in code, including a Specified flag.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this without comparing against the old value. Assigning the same
        ''' value again therefore still raises PropertyChanged, so listeners must tolerate
        ''' notifications where nothing changed. The method is Protected, so a derived class can
        ''' raise it with its own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so an instance used without
            ' binding needs no subscriber. Handlers run synchronously on the thread that ran the
            ' setter. An exception thrown by a handler propagates out of the setter, after the
            ' field has already been assigned.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
