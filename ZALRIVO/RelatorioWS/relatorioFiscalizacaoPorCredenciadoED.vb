' Declares four data classes whose instances are serialized to and from XML by XmlSerializer, and
' every class is bound to the same XML namespace through XmlTypeAttribute. Each class keeps its
' values in private backing fields behind public properties. Every setter stores the new value and
' then raises PropertyChanged with the property's name, so the objects can feed data-bound views.
' XmlSerializer writes each serialized property as an unqualified child element, in the sequence
' set by its Order argument. Short, Integer and Date members cannot be Nothing, so each one has a
' companion Specified flag that decides whether its element is written and that is set when the
' element is read. Every class also carries a dadosSessao member of type sessionED.
Option Strict Off
Option Explicit On


Namespace RelatorioWS
    
    ''' <summary>
    ''' The attributes allow binary serialization, place the XML type in the service namespace, let
    ''' the debugger step over these members and open the class in the code editor rather than a
    ''' designer; the other three classes carry the same set. This class has 23 serialized
    ''' properties, Order 0 through 22: codRegional, credenciado, dadosSessao, emAndamento,
    ''' fiscalizadoSomenteUmTrimestre, four fiscalizadoTrimestreN groups of four strings each, and
    ''' two municipality-name strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoPorCredenciadoPorTrimestreED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short holds -32768 to 32767. With Option Strict Off, assigning a wider value such as an
        ''' Integer 40000 compiles, but the implicit narrowing throws OverflowException at run time
        ''' unless the project disables integer overflow checks.
        ''' </summary>
        Private codRegionalField As Short
        
        ''' <summary>
        ''' Defaults to False, so a codRegional value set without this flag is left out of the XML.
        ''' For example, assigning codRegional = 5 alone produces no codRegional element at all.
        ''' </summary>
        Private codRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one need no Specified flag. XmlSerializer omits the
        ''' element when the field is Nothing and writes an empty element for an empty string.
        ''' </summary>
        Private credenciadoField As String
        
        ''' <summary>
        ''' Holds whatever sessionED instance the caller assigns. Nothing in this class creates one,
        ''' so it stays Nothing, and is left out of the XML, until it is set.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private emAndamentoField As String
        
        ''' <summary>
        ''' Typed Short, unlike the string members around it, so it needs its own Specified flag
        ''' before it is sent.
        ''' </summary>
        Private fiscalizadoSomenteUmTrimestreField As Short
        
        Private fiscalizadoSomenteUmTrimestreFieldSpecified As Boolean
        
        Private fiscalizadoTrimestre1Field As String
        
        ''' <summary>
        ''' Within each fiscalizadoTrimestreN group, the suffixed fields are declared and numbered
        ''' in alphabetical order of their suffix. Here Fevereiro gets Order 6, before Janeiro at 7
        ''' and Marco at 8, and the XML follows that sequence.
        ''' </summary>
        Private fiscalizadoTrimestre1FevereiroField As String
        
        Private fiscalizadoTrimestre1JaneiroField As String
        
        Private fiscalizadoTrimestre1MarcoField As String
        
        Private fiscalizadoTrimestre2Field As String
        
        Private fiscalizadoTrimestre2AbrilField As String
        
        Private fiscalizadoTrimestre2JunhoField As String
        
        Private fiscalizadoTrimestre2MaioField As String
        
        Private fiscalizadoTrimestre3Field As String
        
        Private fiscalizadoTrimestre3AgostoField As String
        
        Private fiscalizadoTrimestre3JulhoField As String
        
        Private fiscalizadoTrimestre3SetembroField As String
        
        Private fiscalizadoTrimestre4Field As String
        
        Private fiscalizadoTrimestre4DezembroField As String
        
        Private fiscalizadoTrimestre4NovembroField As String
        
        Private fiscalizadoTrimestre4OutubroField As String
        
        Private municipioSedeRegionalField As String
        
        Private nomeMunicipioField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                ' The field is written before the event is raised, so a PropertyChanged handler
                ' that reads codRegional back already sees the new value.
                Me.codRegionalField = value
                ' No equality check comes first, so reassigning the same value still notifies.
                ' XmlSerializer also goes through this setter while reading, but a freshly
                ' constructed instance has no subscribers at that point.
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, so a caller that sets codRegional and
                ' codRegionalSpecified together triggers two PropertyChanged events, one for each
                ' name.
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property credenciado() As String
            Get
                Return Me.credenciadoField
            End Get
            Set
                ' The literal passed to RaisePropertyChanged must match the property name exactly,
                ' because listeners get only that text to identify the member. Renaming the
                ' property without updating the literal breaks bindings without any compile error.
                Me.credenciadoField = value
                Me.RaisePropertyChanged("credenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' dadosSessao is Order 2 here, the third element. Other classes in this file place
                ' it at Order 0, 1 or 2, so the session element's position differs from type to
                ' type.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property emAndamento() As String
            Get
                Return Me.emAndamentoField
            End Get
            Set
                ' emAndamento is a String, so any text is accepted and sent unchanged; nothing in
                ' the class parses or checks it.
                Me.emAndamentoField = value
                Me.RaisePropertyChanged("emAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property fiscalizadoSomenteUmTrimestre() As Short
            Get
                Return Me.fiscalizadoSomenteUmTrimestreField
            End Get
            Set
                ' Setting this Short does not touch fiscalizadoSomenteUmTrimestreSpecified. The
                ' element is still dropped from the XML unless the caller also sets that flag to
                ' True.
                Me.fiscalizadoSomenteUmTrimestreField = value
                Me.RaisePropertyChanged("fiscalizadoSomenteUmTrimestre")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fiscalizadoSomenteUmTrimestreSpecified() As Boolean
            Get
                Return Me.fiscalizadoSomenteUmTrimestreFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads XML that contains the fiscalizadoSomenteUmTrimestre
                ' element, it sets this flag to True. A missing element leaves the flag False and
                ' the value at 0, which lets a reader tell a real 0 apart from no value.
                Me.fiscalizadoSomenteUmTrimestreFieldSpecified = value
                Me.RaisePropertyChanged("fiscalizadoSomenteUmTrimestreSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property fiscalizadoTrimestre1() As String
            Get
                Return Me.fiscalizadoTrimestre1Field
            End Get
            Set
                ' Each group opens with its fiscalizadoTrimestreN element, followed by its three
                ' suffixed elements, so the group heads sit at Orders 5, 9, 13 and 17.
                Me.fiscalizadoTrimestre1Field = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property fiscalizadoTrimestre1Fevereiro() As String
            Get
                Return Me.fiscalizadoTrimestre1FevereiroField
            End Get
            Set
                ' Any new serialized property also needs an Order value, because XmlSerializer
                ' rejects a type in which only some elements are ordered. Moving an existing Order
                ' changes where that element appears in the written XML.
                Me.fiscalizadoTrimestre1FevereiroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre1Fevereiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property fiscalizadoTrimestre1Janeiro() As String
            Get
                Return Me.fiscalizadoTrimestre1JaneiroField
            End Get
            Set
                Me.fiscalizadoTrimestre1JaneiroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre1Janeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property fiscalizadoTrimestre1Marco() As String
            Get
                Return Me.fiscalizadoTrimestre1MarcoField
            End Get
            Set
                Me.fiscalizadoTrimestre1MarcoField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre1Marco")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property fiscalizadoTrimestre2() As String
            Get
                Return Me.fiscalizadoTrimestre2Field
            End Get
            Set
                ' fiscalizadoTrimestre2 opens the second group at Order 9. Its suffixed fields
                ' follow at 10, 11 and 12 in alphabetical order: Abril, Junho, Maio.
                Me.fiscalizadoTrimestre2Field = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property fiscalizadoTrimestre2Abril() As String
            Get
                Return Me.fiscalizadoTrimestre2AbrilField
            End Get
            Set
                Me.fiscalizadoTrimestre2AbrilField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre2Abril")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property fiscalizadoTrimestre2Junho() As String
            Get
                Return Me.fiscalizadoTrimestre2JunhoField
            End Get
            Set
                Me.fiscalizadoTrimestre2JunhoField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre2Junho")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property fiscalizadoTrimestre2Maio() As String
            Get
                Return Me.fiscalizadoTrimestre2MaioField
            End Get
            Set
                Me.fiscalizadoTrimestre2MaioField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre2Maio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property fiscalizadoTrimestre3() As String
            Get
                Return Me.fiscalizadoTrimestre3Field
            End Get
            Set
                ' The third group head is at Order 13, followed by Agosto at 14, Julho at 15 and
                ' Setembro at 16.
                Me.fiscalizadoTrimestre3Field = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre3")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property fiscalizadoTrimestre3Agosto() As String
            Get
                Return Me.fiscalizadoTrimestre3AgostoField
            End Get
            Set
                Me.fiscalizadoTrimestre3AgostoField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre3Agosto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property fiscalizadoTrimestre3Julho() As String
            Get
                Return Me.fiscalizadoTrimestre3JulhoField
            End Get
            Set
                Me.fiscalizadoTrimestre3JulhoField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre3Julho")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property fiscalizadoTrimestre3Setembro() As String
            Get
                Return Me.fiscalizadoTrimestre3SetembroField
            End Get
            Set
                Me.fiscalizadoTrimestre3SetembroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre3Setembro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property fiscalizadoTrimestre4() As String
            Get
                Return Me.fiscalizadoTrimestre4Field
            End Get
            Set
                ' The fourth group head is at Order 17, and its suffixed fields take 18 to 20 as
                ' Dezembro, Novembro, Outubro.
                Me.fiscalizadoTrimestre4Field = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre4")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property fiscalizadoTrimestre4Dezembro() As String
            Get
                Return Me.fiscalizadoTrimestre4DezembroField
            End Get
            Set
                Me.fiscalizadoTrimestre4DezembroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre4Dezembro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property fiscalizadoTrimestre4Novembro() As String
            Get
                Return Me.fiscalizadoTrimestre4NovembroField
            End Get
            Set
                Me.fiscalizadoTrimestre4NovembroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre4Novembro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property fiscalizadoTrimestre4Outubro() As String
            Get
                Return Me.fiscalizadoTrimestre4OutubroField
            End Get
            Set
                Me.fiscalizadoTrimestre4OutubroField = value
                Me.RaisePropertyChanged("fiscalizadoTrimestre4Outubro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property municipioSedeRegional() As String
            Get
                Return Me.municipioSedeRegionalField
            End Get
            Set
                ' municipioSedeRegional and nomeMunicipio close the element sequence at Orders 21
                ' and 22, after all four groups.
                Me.municipioSedeRegionalField = value
                Me.RaisePropertyChanged("municipioSedeRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                ' nomeMunicipio holds the highest Order in this type, so a property added after it
                ' needs Order 23 or above to land at the end of the XML.
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets binding code subscribe to this event and
        ''' refresh whenever any setter in the class runs.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected, so a derived class can raise notifications for its own
        ''' properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. Handlers run synchronously on the setter's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class uses the same attributes and notification pattern as the previous one but has
        ''' different members: twelve serialized properties, Order 0 to 11. Five of them are value
        ''' types with Specified flags: codigoRegiao, dtEncerramento, nroIntEquipe,
        ''' nroIntFiscalizacao and nroTrimestre.
        ''' </summary>
        Private codigoFiscalizacaoField As String
        
        ''' <summary>
        ''' This member is named codigoRegiao, while the other classes call their Short code
        ''' codRegional. XML element names follow property names, so one type's XML cannot be read
        ''' back as another type.
        ''' </summary>
        Private codigoRegiaoField As Short
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An unset Date holds the default Date value. With dtEncerramentoSpecified left False,
        ''' that default is never written.
        ''' </summary>
        Private dtEncerramentoField As Date
        
        ''' <summary>
        ''' This flag must be set to True along with dtEncerramento for the date to appear.
        ''' XmlSerializer then writes it as xs:dateTime text.
        ''' </summary>
        Private dtEncerramentoFieldSpecified As Boolean
        
        Private nomeCredenciadoField As String
        
        ''' <summary>
        ''' nomeFiscal1 and nomeFiscal2 are independent strings. Either one can be Nothing and is
        ''' then simply omitted.
        ''' </summary>
        Private nomeFiscal1Field As String
        
        Private nomeFiscal2Field As String
        
        Private nomeMunicipioCredenciadoField As String
        
        Private nomeMunicipioRegiaoField As String
        
        Private nroIntEquipeField As Short
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntFiscalizacao is a Short while codigoFiscalizacao is a String, and the class does
        ''' not keep the two consistent with each other.
        ''' </summary>
        Private nroIntFiscalizacaoField As Short
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroTrimestre is an Integer, wider than the Short members, and its setter accepts any
        ''' value. A caller passing 0 or 7 has it serialized as given once nroTrimestreSpecified is
        ''' True.
        ''' </summary>
        Private nroTrimestreField As Integer
        
        Private nroTrimestreFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoFiscalizacao() As String
            Get
                Return Me.codigoFiscalizacaoField
            End Get
            Set
                Me.codigoFiscalizacaoField = value
                Me.RaisePropertyChanged("codigoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoRegiao() As Short
            Get
                Return Me.codigoRegiaoField
            End Get
            Set
                Me.codigoRegiaoField = value
                Me.RaisePropertyChanged("codigoRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoRegiaoSpecified() As Boolean
            Get
                Return Me.codigoRegiaoFieldSpecified
            End Get
            Set
                Me.codigoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codigoRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' dadosSessao is Order 2 here as well, between codigoRegiao and dtEncerramento.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEncerramento() As Date
            Get
                Return Me.dtEncerramentoField
            End Get
            Set
                Me.dtEncerramentoField = value
                ' This notification is separate from the one raised by dtEncerramentoSpecified
                ' below; setting both fires one event per name.
                Me.RaisePropertyChanged("dtEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEncerramentoSpecified() As Boolean
            Get
                Return Me.dtEncerramentoFieldSpecified
            End Get
            Set
                Me.dtEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dtEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeCredenciado() As String
            Get
                Return Me.nomeCredenciadoField
            End Get
            Set
                Me.nomeCredenciadoField = value
                Me.RaisePropertyChanged("nomeCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeFiscal1() As String
            Get
                Return Me.nomeFiscal1Field
            End Get
            Set
                Me.nomeFiscal1Field = value
                Me.RaisePropertyChanged("nomeFiscal1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeFiscal2() As String
            Get
                Return Me.nomeFiscal2Field
            End Get
            Set
                Me.nomeFiscal2Field = value
                Me.RaisePropertyChanged("nomeFiscal2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeMunicipioCredenciado() As String
            Get
                Return Me.nomeMunicipioCredenciadoField
            End Get
            Set
                Me.nomeMunicipioCredenciadoField = value
                ' nomeMunicipioCredenciado and nomeMunicipioRegiao are separate strings, and no
                ' link between them is enforced.
                Me.RaisePropertyChanged("nomeMunicipioCredenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeMunicipioRegiao() As String
            Get
                Return Me.nomeMunicipioRegiaoField
            End Get
            Set
                Me.nomeMunicipioRegiaoField = value
                Me.RaisePropertyChanged("nomeMunicipioRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntEquipe() As Short
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                ' Like the other Specified setters, this one only updates the flag and notifies.
                ' Setting it to False does not reset nroIntEquipe, so the stored number stays
                ' readable in memory while it is left out of the XML.
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntFiscalizacao() As Short
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroTrimestre() As Integer
            Get
                Return Me.nroTrimestreField
            End Get
            Set
                Me.nroTrimestreField = value
                Me.RaisePropertyChanged("nroTrimestre")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroTrimestreSpecified() As Boolean
            Get
                ' Reading XML without an nroTrimestre element leaves this flag False and
                ' nroTrimestre at 0.
                Return Me.nroTrimestreFieldSpecified
            End Get
            Set
                Me.nroTrimestreFieldSpecified = value
                Me.RaisePropertyChanged("nroTrimestreSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser and inherits only from Object. Any change
        ''' to how notifications work has to be repeated in all four classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call and carries only the name, so
            ' handlers must read the property to get its value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioFiscalizacaoPorCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the smallest type here that carries codRegional: seven serialized properties,
        ''' Order 0 to 6. codRegional is its only value type and so the only member with a Specified
        ''' flag.
        ''' </summary>
        Private codRegionalField As Short
        
        Private codRegionalFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' emAndamento, fiscalizado and porFiscalizar are Strings, so whatever they hold travels as
        ''' text and is not parsed here.
        ''' </summary>
        Private emAndamentoField As String
        
        Private fiscalizadoField As String
        
        Private municipioSedeRegionalField As String
        
        Private nomeMunicipioField As String
        
        Private porFiscalizarField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                ' This class has its own field and event, so a codRegional set here has no effect
                ' on the same-named property of the first class.
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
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
                ' dadosSessao is Order 1 in this type, directly after codRegional.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property emAndamento() As String
            Get
                Return Me.emAndamentoField
            End Get
            Set
                Me.emAndamentoField = value
                Me.RaisePropertyChanged("emAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalizado() As String
            Get
                Return Me.fiscalizadoField
            End Get
            Set
                Me.fiscalizadoField = value
                Me.RaisePropertyChanged("fiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipioSedeRegional() As String
            Get
                Return Me.municipioSedeRegionalField
            End Get
            Set
                Me.municipioSedeRegionalField = value
                Me.RaisePropertyChanged("municipioSedeRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property porFiscalizar() As String
            Get
                Return Me.porFiscalizarField
            End Get
            Set
                Me.porFiscalizarField = value
                ' porFiscalizar closes the element sequence at Order 6.
                Me.RaisePropertyChanged("porFiscalizar")
            End Set
        End Property
        
        ''' <summary>
        ''' This event follows the same contract as in the other classes: subscribers receive the
        ''' literal property name passed by each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class relatorioEquipePorRegionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has five serialized properties, Order 0 to 4, with dadosSessao first rather
        ''' than later in the sequence as in the other types.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' nomeFiscal pairs with nomeFiscal2 here, while the second class names its pair
        ''' nomeFiscal1 and nomeFiscal2. Because element names follow property names, the two types
        ''' do not share these elements in XML.
        ''' </summary>
        Private nomeFiscalField As String
        
        Private nomeFiscal2Field As String
        
        ''' <summary>
        ''' This is an Integer, while the other classes hold their regional codes as Short. A value
        ''' above 32767 fits here but would overflow codRegional or codigoRegiao if copied across.
        ''' </summary>
        Private nroIntRegionalField As Integer
        
        ''' <summary>
        ''' Left False, this flag keeps nroIntRegional out of the XML. Reading XML without that
        ''' element leaves both the flag and the number at their defaults.
        ''' </summary>
        Private nroIntRegionalFieldSpecified As Boolean
        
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
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeFiscal() As String
            Get
                Return Me.nomeFiscalField
            End Get
            Set
                Me.nomeFiscalField = value
                Me.RaisePropertyChanged("nomeFiscal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeFiscal2() As String
            Get
                Return Me.nomeFiscal2Field
            End Get
            Set
                Me.nomeFiscal2Field = value
                Me.RaisePropertyChanged("nomeFiscal2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntRegional() As Integer
            Get
                Return Me.nroIntRegionalField
            End Get
            Set
                Me.nroIntRegionalField = value
                ' Assigning nroIntRegional does not set nroIntRegionalSpecified, so a caller
                ' building this object must set both for the number to be sent.
                Me.RaisePropertyChanged("nroIntRegional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegionalSpecified() As Boolean
            Get
                Return Me.nroIntRegionalFieldSpecified
            End Get
            Set
                Me.nroIntRegionalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegionalSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' If a handler throws, the exception propagates out of the property setter after the
            ' backing field has already changed, so the new value stays in place.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
