' Defines three XML-serializable data classes for the CredenciadoWS namespace: a professional's
' link/unlink record, a vehicle's link/unlink record and a penalty record. Each class carries a
' sessionED under dadosSessao and an nroIntDadosCredenciado number. Each class keeps private
' backing fields and exposes them through properties whose setters store the value and then call
' RaisePropertyChanged, which fires INotifyPropertyChanged.PropertyChanged. XmlSerializer writes
' and reads the elements in the sequence given by each Order value, with unqualified element names
' under the type namespace from XmlTypeAttribute. Every value-typed element is paired with an
' XmlIgnore'd Boolean Specified property, which decides whether the element is written and records
' whether it was read, so callers must set both the value and its flag.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class profisVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field is read and written only through its property below, so code that
        ''' assigns a field directly skips the PropertyChanged notification. Each value-typed field
        ''' has a Boolean ...FieldSpecified partner. The String and sessionED fields have no partner
        ''' because Nothing already marks them as absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Starts as Nothing. When it is Nothing, XmlSerializer leaves the docIdentProfis element
        ''' out; once a string is assigned, the element is written.
        ''' </summary>
        Private docIdentProfisField As String
        
        ''' <summary>
        ''' Integer defaults to 0, and a real 0 looks the same. Only dthContratFieldSpecified tells
        ''' whether the element is present.
        ''' </summary>
        Private dthContratField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance writes no dthContrat element until a caller sets
        ''' dthContratSpecified to True, even after dthContrat has been assigned.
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
        ''' Long is 64-bit, so values above Integer.MaxValue (2147483647) fit here but would not fit
        ''' the Integer fields. XmlSerializer maps this field to xs:long.
        ''' </summary>
        Private nroCnhField As Long
        
        Private nroCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Shared in name and type with veicVincDesvincED and penalidadeED. Each class keeps its
        ''' own copy with its own Specified flag, and the classes do not link these copies.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntProfisVincDesvincField As Integer
        
        Private nroIntProfisVincDesvincFieldSpecified As Boolean
        
        Private tpCateg2rField As String
        
        Private tpCateg4rField As String
        
        ''' <summary>
        ''' SByte only holds -128 to 127, and XmlSerializer maps it to xs:byte. A received value
        ''' such as 200 therefore makes deserialization throw instead of wrapping around.
        ''' </summary>
        Private tpProfisKgid206Field As SByte
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private txtFuncaoField As String
        
        Private ufDocIdentProfisField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Order 0 makes the session element the first child of a serialized
                ' profisVincDesvincED, ahead of docIdentProfis at Order 1.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the notification so that a PropertyChanged handler
                ' reading dadosSessao sees the new reference.
                Me.dadosSessaoField = value
                ' The event is raised on every assignment, even when the same value is assigned
                ' again, because the setter does no comparison.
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
                ' Returns the stored number whether or not dthContratSpecified is True. A caller
                ' must check the flag to tell a real 0 from an absent element.
                Return Me.dthContratField
            End Get
            Set
                ' Assigning the value leaves dthContratSpecified unchanged. For example, setting
                ' dthContrat = 5 on a new object still serializes with no dthContrat element until
                ' dthContratSpecified is set to True.
                Me.dthContratField = value
                Me.RaisePropertyChanged("dthContrat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthContratSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
                ' dthContrat through the Specified suffix on the property name.
                Return Me.dthContratFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads a dthContrat element, it sets this flag to True through
                ' this setter. If the element is missing, the flag stays at its default of False.
                Me.dthContratFieldSpecified = value
                ' A flag change raises its own notification, named with the Specified suffix.
                ' Setting both value and flag therefore produces two separate PropertyChanged
                ' events.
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
                ' Order 3 places dthEncerram after dthContrat. Leaving dthContrat out through its
                ' flag does not change the relative order of the elements that are written.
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
                ' Setting this to False before serializing drops dthEncerram from the output but
                ' keeps the number in dthEncerramField, so the number returns if the flag is set
                ' to True again.
                Me.dthEncerramFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthValidadeCnh() As Integer
            Get
                ' Like the other Integer pairs, the getter and its dthValidadeCnhSpecified flag
                ' have to be read together to know if the value came from the XML.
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
                ' The setter accepts any Integer, including negative values. No range or format
                ' rule is applied before the value is stored and serialized.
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
                ' indResponsavel is a String, so its presence in the XML follows from Nothing
                ' versus non-Nothing alone, with no Specified flag involved.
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
                ' Stores the full 64-bit value. nroCnhSpecified must also be True for the number
                ' to reach the XML.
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
                ' Each Specified setter notifies separately, so a binding that watches only nroCnh
                ' does not learn when the element is switched on or off.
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
                ' Order 9 here. veicVincDesvincED uses Order 6 for the same name and penalidadeED
                ' uses Order 3, so the element's position depends on the class.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntProfisVincDesvinc() As Integer
            Get
                Return Me.nroIntProfisVincDesvincField
            End Get
            Set
                ' nroIntProfisVincDesvinc is one of two Integer identifiers in this class. Both
                ' need their Specified flag set to True before they are sent.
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
                ' tpCateg2r and tpCateg4r are plain strings. No format is checked, so whatever
                ' text is assigned is written unchanged.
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
                ' Values outside -128 to 127 cannot be assigned, because SByte itself rejects them
                ' at conversion time before this setter runs.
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
                ' When tpProfisKgid206Specified is False, the SByte value is not written, even if
                ' it was set to a non-zero value such as 3.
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
                ' Order 15 is the last element of profisVincDesvincED, so ufDocIdentProfis is
                ' written after txtFuncao when both are set.
                Me.ufDocIdentProfisField = value
                Me.RaisePropertyChanged("ufDocIdentProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements binds this event to INotifyPropertyChanged, so data-binding code that only
        ''' knows the interface still receives it. Each event carries the exact property name,
        ''' including names with the Specified suffix.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here, so the notification logic for the class
        ''' lives in this one Sub. It is Protected, so outside code cannot raise notifications
        ''' directly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field that Visual Basic generates for the
            ' PropertyChanged event, and it is Nothing while no handler is attached. Copying it to
            ' a local first means that a handler removed by another thread between the test and
            ' the call cannot make the call hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. If a handler
                ' throws, the exception leaves the setter after the field has already been
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class veicVincDesvincED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one vehicle link/unlink record in the same field-plus-Specified layout as
        ''' profisVincDesvincED. Here the ano element is Order 0 and dadosSessao is Order 1, whereas
        ''' the other two classes in this namespace put dadosSessao first.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' Starts False, so ano is written only after the caller sets anoSpecified to True. A year
        ''' assigned to ano without the flag is silently dropped from the XML.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field carries no Specified partner. A Nothing value simply means no dadosSessao
        ''' element is written for this vehicle record.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dthDesvinculacaoField As Integer
        
        Private dthDesvinculacaoFieldSpecified As Boolean
        
        Private dthVenctoLicencField As Integer
        
        Private dthVenctoLicencFieldSpecified As Boolean
        
        Private dthVinculacaoField As Integer
        
        Private dthVinculacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' kmAtual is an Integer, so it tops out at 2147483647. A larger number cannot be stored
        ''' here or parsed from the XML without an overflow.
        ''' </summary>
        Private kmAtualField As Integer
        
        Private kmAtualFieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        Private nroIntVeicVincDesvincField As Integer
        
        Private nroIntVeicVincDesvincFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroPlaca is text, with no length or pattern check anywhere in this class.
        ''' </summary>
        Private nroPlacaField As String
        
        Private txtCategoriaField As String
        
        Private txtEnsinaCnhField As String
        
        Private txtK230TpVeiculoField As String
        
        Private txtMarcaField As String
        
        Private txtVinculacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                ' Order 0 makes ano the first child element. When anoSpecified is False,
                ' dadosSessao becomes the first element actually written.
                Return Me.anoField
            End Get
            Set
                ' Assigning ano does not set anoSpecified. Both assignments are needed for the
                ' year to be serialized.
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
                ' Stores the given reference as is, and Nothing is accepted. A Nothing value
                ' removes the dadosSessao element from the next serialization.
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
                ' dthDesvinculacao and dthVinculacao are separate Integer elements at Orders 2 and
                ' 4, with dthVenctoLicenc between them at Order 3.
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
                ' After deserialization this flag is True only if a dthDesvinculacao element was
                ' present. A record received without one keeps 0 in the value and False here.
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
                ' Any Integer, including a negative one, is stored and raised as a change. No
                ' check compares kmAtual with earlier readings.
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
                ' As with the other flags, kmAtualSpecified raises its own event, so observers
                ' receive two notifications when both the value and the flag are set.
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
                ' nroIntVeicVincDesvinc follows the same pattern as nroIntProfisVincDesvinc in
                ' profisVincDesvincED: an Integer identifier that is only sent when its flag is
                ' True.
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
                ' Setting nroPlaca to Nothing removes the element from the XML. Its
                ' PropertyChanged event still fires with the name nroPlaca.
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
                ' txtK230TpVeiculo, txtMarca, txtCategoria and txtEnsinaCnh are free-text strings
                ' at Orders 9 to 12, written in that fixed sequence when non-Nothing.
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
                ' txtVinculacao at Order 13 is the last element of veicVincDesvincED.
                Me.txtVinculacaoField = value
                Me.RaisePropertyChanged("txtVinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event and its own RaisePropertyChanged. A handler attached to one
        ''' record type never hears changes made to another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy step as in profisVincDesvincED: the delegate is read once, so the
            ' Nothing test and the call use the same value.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is Me, so a handler shared across many vehicle records can
                ' tell which instance changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class penalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one penalty record. It puts dadosSessao at Order 0 like profisVincDesvincED, and
        ''' most of its fields are Integer values each with a Specified flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' hmsTransKgid228 is an Integer like the other numeric fields here. Its meaning is not
        ''' checked, and any Integer is stored and serialized when the flag is set.
        ''' </summary>
        Private hmsTransKgid228Field As Integer
        
        Private hmsTransKgid228FieldSpecified As Boolean
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntPenalidade identifies the penalty record. Like every numeric field here, it reads
        ''' as 0 with a False flag until it is set or received.
        ''' </summary>
        Private nroIntPenalidadeField As Integer
        
        Private nroIntPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four samd...Kgid228 fields take Orders 5 to 8 and are independent Integers. Each one
        ''' needs its own Specified flag set to appear.
        ''' </summary>
        Private samdEncvincKgid228Field As Integer
        
        Private samdEncvincKgid228FieldSpecified As Boolean
        
        Private samdImposicKgid228Field As Integer
        
        Private samdImposicKgid228FieldSpecified As Boolean
        
        Private samdTransKgid228Field As Integer
        
        Private samdTransKgid228FieldSpecified As Boolean
        
        Private samdValidKgid228dField As Integer
        
        Private samdValidKgid228dFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqTextoKgid228 and seqTextoKgid260 are separate Integer elements at Orders 9 and 10.
        ''' Nothing in this class ties either one to textoKgid260.
        ''' </summary>
        Private seqTextoKgid228Field As Integer
        
        Private seqTextoKgid228FieldSpecified As Boolean
        
        Private seqTextoKgid260Field As Integer
        
        Private seqTextoKgid260FieldSpecified As Boolean
        
        ''' <summary>
        ''' textoKgid260 is the only String in this class apart from descricao, and it has no
        ''' Specified flag; Nothing means the element is omitted.
        ''' </summary>
        Private textoKgid260Field As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767 and maps to xs:short. A received value such as 40000 makes
        ''' deserialization fail rather than being truncated.
        ''' </summary>
        Private tpHistK528Field As Short
        
        Private tpHistK528FieldSpecified As Boolean
        
        ''' <summary>
        ''' Long (xs:long) allows values beyond the Integer range. No decimal part can be stored,
        ''' since the field holds whole numbers only.
        ''' </summary>
        Private valorMultaKgid228dField As Long
        
        Private valorMultaKgid228dFieldSpecified As Boolean
        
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
        Public Property descricao() As String
            Get
                ' descricao at Order 1 follows dadosSessao. Leaving it as Nothing skips the
                ' element without shifting the later ones.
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
                ' Stores the new Integer and notifies. hmsTransKgid228Specified must also be True,
                ' otherwise the element is not sent.
                Me.hmsTransKgid228Field = value
                Me.RaisePropertyChanged("hmsTransKgid228")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                ' When deserialized, this flag reports whether nroIntDadosCredenciado was present
                ' in the penalty XML. A value of 0 with the flag True means the XML really carried
                ' 0.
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
                ' Setting samdImposicKgid228 does not touch the other samd fields. Each of the
                ' four keeps its own value and flag.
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
                ' The property name ends in d, and the generated Specified name appends Specified
                ' after that d. That exact spelling is what XmlSerializer matches to pair the two
                ' properties.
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
                ' Order 10 puts seqTextoKgid260 just before textoKgid260 at Order 11 in the
                ' written XML.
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
                ' The setter takes a Short. Assigning an Integer above 32767 fails at conversion
                ' before this code runs.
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
                ' tpHistK528Specified works like the other flags: True means write the element,
                ' and after reading, True means the element was present.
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
                ' valorMultaKgid228d at Order 13 is the last element of penalidadeED, and like the
                ' others it is written only when its flag is True.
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
                ' Clearing this flag before sending hides the amount without clearing
                ' valorMultaKgid228dField, so a later True brings the same number back.
                Me.valorMultaKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("valorMultaKgid228dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The notification contract matches the other two classes: one event per property
        ''' assignment, named after the property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy lets the Nothing test and the call below use the same delegate, even
            ' if handlers are added or removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is created on each call, with the name passed by
                ' the setter. A misspelled name in a setter would reach handlers unchanged.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
