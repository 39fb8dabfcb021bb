' Defines the XML-serializable data classes that XmlSerializer maps to and from elements in the
' service's XML namespace, for use in SOAP message bodies. altera and listaHistoricoEquipe each
' wrap a single arg0 child. The arg0 of listaHistoricoEquipe is an equipeFiscalED, which nests a
' fiscalED, which in turn holds an array of afastamentoFiscalED. The classes share no state beyond
' these object references. Every setter stores its value and then raises PropertyChanged with its
' own property name. Each value-type member is paired with an XmlIgnore'd Specified flag that
' decides whether its element is written, so a caller must set both the value and the flag for the
' element to appear.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EquipeWS
    
    ''' <summary>
    ''' GeneratedCode, DebuggerStepThrough and DesignerCategory affect only tooling: the debugger
    ''' steps over these members and the IDE opens the file as code. XmlType puts the class's XML
    ''' type in the service namespace, and Serializable also admits it to the runtime's
    ''' formatter-based serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. Because no IsNullable is declared, XmlSerializer writes no arg0
        ''' element while this is Nothing, and reading XML that lacks arg0 leaves it Nothing.
        ''' </summary>
        Private arg0Field As equipeED
        
        ''' <summary>
        ''' Order 0 makes arg0 the first and only child. Unqualified writes that child element
        ''' without the service namespace, even though the enclosing type carries it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is updated before the event fires, so a handler that reads arg0 sees
                ' the new value.
                Me.arg0Field = value
                ' This fires on every assignment, including one that assigns the same reference
                ' again, because there is no equality check.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the INotifyPropertyChanged member. Nothing in this class subscribes to it, so
        ''' only outside code reacts to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single funnel every setter uses. The name passed in must match the property
        ''' exactly, or bound listeners will look up the wrong member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached. Handlers run
            ' synchronously on the setter's thread, and an exception thrown by a handler
            ' propagates out of the property setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same wrapper shape as altera, but its arg0 is typed equipeFiscalED rather than
    ''' equipeED. Because the XML type name follows the class name, the two wrappers are distinct on
    ''' the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/")>  _
    Public Class listaHistoricoEquipe
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the nested equipeFiscalED by reference. Edits made later to that object are
        ''' serialized with the wrapper, and that object's own PropertyChanged events are not
        ''' relayed here.
        ''' </summary>
        Private arg0Field As equipeFiscalED
        
        ''' <summary>
        ''' As in altera, arg0 is the sole child element and is written unqualified. It is omitted
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equipeFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Listeners on this wrapper hear only about arg0 being replaced, never about edits
                ' inside the nested object.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name comes from each setter as a literal string. Renaming a property without
        ''' updating its literal would leave listeners receiving the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Ties a nested fiscalED to the Integer keys nroIntEquipe, nroIntEquipeFiscal and
    ''' nroIntFiscal, two Date values and seqAtu. Nothing here checks that nroIntFiscal equals
    ''' fiscalED.nroIntFiscal. The two are serialized independently, so any agreement between them
    ''' is up to the code that fills them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/")>  _
    Public Class equipeFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No Specified flag, because a reference type can signal absence as Nothing. If the same
        ''' sessionED instance is assigned to several objects, XmlSerializer writes its contents
        ''' once at each place it appears, because it does not preserve shared references.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date defaults to DateTime.MinValue. That default is written only if
        ''' dthFinalVigenciaSpecified is True, so the flag is what distinguishes an unset date from
        ''' one deliberately sent.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        ''' <summary>
        ''' On deserialization, XmlSerializer sets this flag True when a dthFinalVigencia element is
        ''' present and leaves it False otherwise.
        ''' </summary>
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        Private fiscalEDField As fiscalED
        
        ''' <summary>
        ''' Integer defaults to 0 with its flag False. On an incoming object, a False flag therefore
        ''' means the element was absent, not that the sender sent 0.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This key has its own flag, independent of nroIntEquipe and nroIntFiscal, so any subset
        ''' of the three keys can be sent.
        ''' </summary>
        Private nroIntEquipeFiscalField As Integer
        
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same name and shape as fiscalED.seqAtu, but it is a separate field with its own flag.
        ''' Setting one does not touch the other.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 through 7 fix the child sequence, which follows the alphabetical order of the
        ''' element names and so puts dthFinalVigencia before dthInicioVigencia. XmlSerializer
        ''' requires Order on all of a type's members or on none, so any property added here also
        ''' needs an Order.
        ''' </summary>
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
        ''' Written in xs:dateTime form. The value's Kind (Utc, Local or Unspecified) changes
        ''' whether a time-zone offset appears in the text, so dates built with different Kinds
        ''' serialize differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs the flag with
        ''' dthFinalVigencia by the member-plus-Specified naming pattern and skips that element on
        ''' output while the flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                ' Raises its own change notification. Assigning dthFinalVigencia does not turn
                ' this flag on, so sending a date takes two assignments, in either order.
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after dthFinalVigencia. Nothing compares the two dates, so
        ''' the object accepts any combination, including a start later than the end or only one of
        ''' the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as the other flags: for example, dthInicioVigencia set while this stays False
        ''' sends no dthInicioVigencia element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its type share the name fiscalED, and inside this class the As clause
        ''' still resolves to the type. With no Specified flag, a Nothing value simply omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: nroIntEquipe = 15 with nroIntEquipeSpecified = True writes an nroIntEquipe
        ''' element with text 15. With the flag False, the 15 stays in memory but is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, read this flag before trusting nroIntEquipe, since 0 is also the
        ''' value left behind when the element is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 sits between nroIntEquipe and nroIntFiscal. Moving any Order value changes where
        ''' the element appears in the output sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntEquipeFiscal() As Integer
            Get
                Return Me.nroIntEquipeFiscalField
            End Get
            Set
                Me.nroIntEquipeFiscalField = value
                Me.RaisePropertyChanged("nroIntEquipeFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFiscalFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Duplicates a key that the nested fiscalED also carries. When both are set, the
        ''' serializer writes both, at two different depths of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default on a new instance, so this copy of nroIntFiscal is withheld until a
        ''' caller opts in.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes this the last child element of equipeFiscalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' A fresh equipeFiscalED with only reference members assigned serializes no Integer or
        ''' Date elements, because every Specified flag, including this one, starts False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Only outside subscribers receive this event. Changes inside the nested fiscalED or
        ''' sessionED objects raise their own events, if any, not this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter calls this after storing its value, so a handler sees the updated state of
        ''' the object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries identifiers, text fields, five Integer counters and an array of afastamentoFiscalED
    ''' children. The strings and the array have no Specified flags and are sent whenever they are
    ''' not Nothing. Every Long and Integer member needs its flag set before it is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/")>  _
    Public Class fiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default. XmlElement on an array adds no wrapping element, so each item
        ''' becomes a sibling afastamentoFiscalList element directly under fiscalED, ahead of
        ''' codOperSCA.
        ''' </summary>
        Private afastamentoFiscalListField() As afastamentoFiscalED
        
        ''' <summary>
        ''' Long maps to xs:long, so values above the Integer limit of 2,147,483,647 still fit.
        ''' </summary>
        Private codOperSCAField As Long
        
        Private codOperSCAFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a number, so leading zeros in text converted into this field are lost. For
        ''' example, the text 01234 becomes 1234 and is written as 1234.
        ''' </summary>
        Private cpfFiscalField As Long
        
        Private cpfFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' An object reference with no flag. Its contents are written only when it is not Nothing,
        ''' at Order 3.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings are written with XML escaping done by the serializer. An empty string still
        ''' produces an empty email element, while Nothing omits the element.
        ''' </summary>
        Private emailField As String
        
        Private nomeFiscalField As String
        
        ''' <summary>
        ''' Also a Long. Like cpfFiscal, it keeps no leading zeros and no formatting characters,
        ''' only the numeric value.
        ''' </summary>
        Private nroCelularField As Long
        
        Private nroCelularFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long with its own flag. Values from 0 through Long.MaxValue, and negatives, are all
        ''' accepted, since there is no range check here.
        ''' </summary>
        Private nroMatriculaIdField As Long
        
        Private nroMatriculaIdFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last string member, placed at Order 10 between seqAtu and the counters. Nothing
        ''' omits it.
        ''' </summary>
        Private siglaClienteSCAField As String
        
        ''' <summary>
        ''' The first of five Integer counters, Orders 11 to 15. Nothing in this class computes
        ''' totDistribExpTipoTotGeral from the other four, so any sum relation between them is the
        ''' filler's responsibility.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: counters 2, 3, 1 and 4 sent with TotGeral left at 0 and its flag False produce
        ''' four elements and no total. Setting TotGeral to 10 and its flag True sends all five.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable applies to the array items. A Nothing entry inside the array is written as an
        ''' empty element marked xsi:nil true, whereas a Nothing array writes nothing at all. On
        ''' reading, the repeated elements are gathered into a new array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("afastamentoFiscalList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property afastamentoFiscalList() As afastamentoFiscalED()
            Get
                Return Me.afastamentoFiscalListField
            End Get
            Set
                ' Stores the caller's array itself, not a copy. Replacing an item later changes
                ' what gets serialized but raises no event, because only this assignment calls
                ' RaisePropertyChanged.
                Me.afastamentoFiscalListField = value
                Me.RaisePropertyChanged("afastamentoFiscalList")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element immediately after the last afastamentoFiscalList item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSCA() As Long
            Get
                Return Me.codOperSCAField
            End Get
            Set
                Me.codOperSCAField = value
                Me.RaisePropertyChanged("codOperSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with codOperSCA by name. Renaming either member without the other breaks the
        ''' pairing, and the element would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSCASpecified() As Boolean
            Get
                Return Me.codOperSCAFieldSpecified
            End Get
            Set
                Me.codOperSCAFieldSpecified = value
                Me.RaisePropertyChanged("codOperSCASpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when cpfFiscalSpecified is True. A cpfFiscal element read from XML sets that
        ''' flag as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfFiscal() As Long
            Get
                Return Me.cpfFiscalField
            End Get
            Set
                Me.cpfFiscalField = value
                Me.RaisePropertyChanged("cpfFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfFiscalSpecified() As Boolean
            Get
                Return Me.cpfFiscalFieldSpecified
            End Get
            Set
                Me.cpfFiscalFieldSpecified = value
                Me.RaisePropertyChanged("cpfFiscalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Order 4, after dadosSessao. Nothing here validates the text format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeFiscal() As String
            Get
                Return Me.nomeFiscalField
            End Get
            Set
                Me.nomeFiscalField = value
                Me.RaisePropertyChanged("nomeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Without nroCelularSpecified, even a nonzero value stays out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroCelular() As Long
            Get
                Return Me.nroCelularField
            End Get
            Set
                Me.nroCelularField = value
                Me.RaisePropertyChanged("nroCelular")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCelularSpecified() As Boolean
            Get
                Return Me.nroCelularFieldSpecified
            End Get
            Set
                Me.nroCelularFieldSpecified = value
                Me.RaisePropertyChanged("nroCelularSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same field name as on equipeFiscalED and afastamentoFiscalED, but each class keeps its
        ''' own copy, and no code here keeps them in sync.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8, just before seqAtu. Like the other Long members, it has a paired flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroMatriculaId() As Long
            Get
                Return Me.nroMatriculaIdField
            End Get
            Set
                Me.nroMatriculaIdField = value
                Me.RaisePropertyChanged("nroMatriculaId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroMatriculaIdSpecified() As Boolean
            Get
                Return Me.nroMatriculaIdFieldSpecified
            End Get
            Set
                Me.nroMatriculaIdFieldSpecified = value
                Me.RaisePropertyChanged("nroMatriculaIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. This fiscalED copy is independent of equipeFiscalED.seqAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string, so no flag: Nothing omits it and an empty string sends an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property siglaClienteSCA() As String
            Get
                Return Me.siglaClienteSCAField
            End Get
            Set
                Me.siglaClienteSCAField = value
                Me.RaisePropertyChanged("siglaClienteSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer counter with its own flag. A negative value is stored and sent as-is, because
        ''' nothing checks the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading XML that has no totDistribExpTipoCriterioSusp element leaves both the counter at
        ''' 0 and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. Follows the same value-plus-flag rule as the other counters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. It is independent of the other counters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14, just before the total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 makes this the last child of fiscalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, the total is withheld even when the four other counters are sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers hear about array replacements and field assignments on this object, but not
        ''' about changes inside afastamentoFiscalList items.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all of this class's setters. The event arguments carry only the property name,
        ''' not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The item type of fiscalED.afastamentoFiscalList. Each item carries two Date values, dthFim
    ''' and dthInicio, a nested motivoAfastamentoFiscalED, a motivoCancelamento text, three Integer
    ''' keys and an SByte tpSituacao, all following the same value-plus-Specified rule as the
    ''' classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.procergs.com/")>  _
    Public Class afastamentoFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each list item holds its own sessionED reference, separate from the one on the parent
        ''' fiscalED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Order 1 puts dthFim before dthInicio. Nothing here checks that one precedes the other in
        ''' time, and either date may be sent without the other.
        ''' </summary>
        Private dthFimField As Date
        
        Private dthFimFieldSpecified As Boolean
        
        Private dthInicioField As Date
        
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' As with fiscalED on equipeFiscalED, the property shares its type's name. The object and
        ''' the Integer nroIntMotAfastFiscal are serialized independently and can disagree.
        ''' </summary>
        Private motivoAfastamentoFiscalEDField As motivoAfastamentoFiscalED
        
        ''' <summary>
        ''' A string with no flag. It is written only when not Nothing.
        ''' </summary>
        Private motivoCancelamentoField As String
        
        Private nroIntAfastFiscalField As Integer
        
        Private nroIntAfastFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' A numeric back-reference only. Nothing compares it with the nroIntFiscal of the fiscalED
        ''' whose array contains this item.
        ''' </summary>
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotAfastFiscalField As Integer
        
        Private nroIntMotAfastFiscalFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127. An incoming value outside that range makes
        ''' deserialization fail, and converting a wider number with CSByte in calling code throws
        ''' OverflowException.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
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
        ''' Written only when dthFimSpecified is True. Otherwise DateTime.MinValue remains in memory
        ''' and no element is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFim() As Date
            Get
                Return Me.dthFimField
            End Get
            Set
                Me.dthFimField = value
                Me.RaisePropertyChanged("dthFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True by XmlSerializer when a dthFim element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSpecified() As Boolean
            Get
                Return Me.dthFimFieldSpecified
            End Get
            Set
                Me.dthFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2, after dthFim. It has its own independent flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. A Nothing value omits the element, regardless of nroIntMotAfastFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoAfastamentoFiscalED() As motivoAfastamentoFiscalED
            Get
                Return Me.motivoAfastamentoFiscalEDField
            End Get
            Set
                Me.motivoAfastamentoFiscalEDField = value
                Me.RaisePropertyChanged("motivoAfastamentoFiscalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4, the only text member of this class. An empty string is still written as an
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motivoCancelamento() As String
            Get
                Return Me.motivoCancelamentoField
            End Get
            Set
                Me.motivoCancelamentoField = value
                Me.RaisePropertyChanged("motivoCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5. Like the other Integer keys, it defaults to 0 and is not sent until
        ''' nroIntAfastFiscalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAfastFiscal() As Integer
            Get
                Return Me.nroIntAfastFiscalField
            End Get
            Set
                Me.nroIntAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntAfastFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAfastFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. This copy belongs to the list item alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Only this key and its flag control this element; the nested
        ''' motivoAfastamentoFiscalED object has no effect on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotAfastFiscal() As Integer
            Get
                Return Me.nroIntMotAfastFiscalField
            End Get
            Set
                Me.nroIntMotAfastFiscalField = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAfastFiscalSpecified() As Boolean
            Get
                Return Me.nroIntMotAfastFiscalFieldSpecified
            End Get
            Set
                Me.nroIntMotAfastFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAfastFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 makes tpSituacao the final child element of the item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Stored without validation, so any SByte the caller assigns is kept and later
                ' serialized.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' With this flag False, a tpSituacao of 0 and an absent element look the same in the
        ''' value. Only the flag tells them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item raises its own events. The parent fiscalED is not notified when an item
        ''' changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. It raises the event once per assignment, after the
        ''' field is updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
