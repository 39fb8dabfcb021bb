' Defines the XML data shapes for a credentialed record, for the session data nested inside it,
' for a wrapper that holds one such record, and for an empty response. Each class keeps its values
' in private fields behind public properties. Each setter stores the new value and then raises
' PropertyChanged with the property's name. XmlSerializer reads the attributes to choose each
' class's XML namespace, the element names and the element order. It also reads paired XmlIgnore
' flags to decide whether numeric and date members are written at all. Serializing an altera walks
' arg0 into dadosCredenciadoED, then into its nested sessionED and its arrays.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' Holds one record's fields. XmlSerializer maps each property to a child element, and
    ''' Unqualified form leaves those child elements without the type's namespace. The Order values
    ''' 0 through 22 fix the element sequence. XmlSerializer rejects a type in which some serialized
    ''' members set Order and others do not, so any new property needs its own Order value, and
    ''' inserting one in the middle means renumbering the members after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Zero is both the default and a legal value, so whether cep is sent is decided by
        ''' cepFieldSpecified, never by this value.
        ''' </summary>
        Private cepField As Integer
        
        Private codMunicipioField As Integer
        
        Private codMunicipioSedeField As Integer
        
        ''' <summary>
        ''' Short holds only -32768 to 32767; converting a larger Integer into it fails with an
        ''' overflow at run time under Visual Basic's default integer checks.
        ''' </summary>
        Private codRegionalField As Short
        
        ''' <summary>
        ''' This reference has no Specified flag. When it is Nothing the dadosSessao element is
        ''' simply left out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Starts at Date.MinValue until it is assigned; that value is only sent if
        ''' dthValidadeCredenFieldSpecified is True.
        ''' </summary>
        Private dthValidadeCredenField As Date
        
        Private enderecoField As String
        
        Private indResponsavelPresenteField As String
        
        ''' <summary>
        ''' Stays Nothing until a caller or the deserializer assigns an array.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED
        
        ''' <summary>
        ''' These three arrays share one element type but are serialized under different element
        ''' names, so an item belongs to whichever list it was placed in.
        ''' </summary>
        Private listaProfisVincDesvincEDField() As profisVincDesvincED
        
        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED
        
        Private listaProfissionaisVinculadosField() As profisVincDesvincED
        
        ''' <summary>
        ''' The three vehicle lists follow the same pattern as the professional lists above: one
        ''' element type, three separate element names.
        ''' </summary>
        Private listaVeicVincDesvincEDField() As veicVincDesvincED
        
        Private listaVeiculosDesvinculadosField() As veicVincDesvincED
        
        Private listaVeiculosVinculadosField() As veicVincDesvincED
        
        Private nomeField As String
        
        Private nomeFantasiaField As String
        
        Private nomeMunicipioField As String
        
        Private nomeMunicipioSedeField As String
        
        Private nomeRegionalField As String
        
        Private nroIntDadosCredenciadoField As Integer
        
        Private nroIntFiscalizacaoField As Integer
        
        ''' <summary>
        ''' Stored as a number, so any leading zero in the source digits is not kept.
        ''' </summary>
        Private telefoneField As Long
        
        ''' <summary>
        ''' The setter does not compare old and new values, so assigning the same value raises
        ''' PropertyChanged again. It also leaves cepSpecified unchanged, so setting cep alone does
        ''' not make the element appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag by the name pattern member plus "Specified", and XmlIgnore
        ''' keeps the flag itself out of the XML. If it is False, no cep element is written, so cep
        ''' = 12345 with cepSpecified False sends nothing. When reading, the serializer sets it True
        ''' if a cep element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        ''' <summary>
        ''' Defaults to False, so on a new instance none of the flagged numeric or date elements are
        ''' written until their flags are set.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same value-plus-flag pair as cep: set both codMunicipio and
        ''' codMunicipioSpecified to send it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has its own flag, independent of codMunicipio's, so either code can be sent without the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipioSede() As Integer
            Get
                Return Me.codMunicipioSedeField
            End Get
            Set
                Me.codMunicipioSedeField = value
                Me.RaisePropertyChanged("codMunicipioSede")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSedeSpecified() As Boolean
            Get
                Return Me.codMunicipioSedeFieldSpecified
            End Get
            Set
                Me.codMunicipioSedeFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSedeSpecified")
            End Set
        End Property
        Private codMunicipioSedeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property
        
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
        Private codRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written at Order 4, with sessionED's own child elements nested inside it. A Nothing
        ''' value skips the element, and the serializer does not complain.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Written as xs:dateTime text, so both the time of day and the value's Kind affect the
        ''' output, not just the calendar date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidadeCreden() As Date
            Get
                Return Me.dthValidadeCredenField
            End Get
            Set
                Me.dthValidadeCredenField = value
                Me.RaisePropertyChanged("dthValidadeCreden")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, an assigned validity date is silently dropped from the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCredenSpecified() As Boolean
            Get
                Return Me.dthValidadeCredenFieldSpecified
            End Get
            Set
                Me.dthValidadeCredenFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCredenSpecified")
            End Set
        End Property
        Private dthValidadeCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' For strings, Nothing omits the element, while an empty string writes an empty element;
        ''' receivers can tell the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as free text rather than a Boolean, so no particular values are enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indResponsavelPresente() As String
            Get
                Return Me.indResponsavelPresenteField
            End Get
            Set
                Me.indResponsavelPresenteField = value
                Me.RaisePropertyChanged("indResponsavelPresente")
            End Set
        End Property
        
        ''' <summary>
        ''' Naming an array with XmlElementAttribute flattens it: each item becomes a sibling
        ''' element named listaPenalidadeED at position 8, with no wrapper element. A three-item
        ''' array yields three consecutive elements. IsNullable True writes a Nothing entry as an
        ''' element marked xsi:nil="true" rather than dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                Return Me.listaPenalidadeEDField
            End Get
            Set
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter fires only when the whole array is replaced. Changing an entry inside the
        ''' existing array raises no PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaProfisVincDesvincED() As profisVincDesvincED()
            Get
                Return Me.listaProfisVincDesvincEDField
            End Get
            Set
                Me.listaProfisVincDesvincEDField = value
                Me.RaisePropertyChanged("listaProfisVincDesvincED")
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the other lists, so incoming elements must carry exactly this name to
        ''' land in this array rather than in a sibling list of the same type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaProfissionaisDesvinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisDesvinculadosField
            End Get
            Set
                Me.listaProfissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisDesvinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' Filled only from listaProfissionaisVinculados elements. Nothing here keeps it consistent
        ''' with the other two professional lists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaProfissionaisVinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisVinculadosField
            End Get
            Set
                Me.listaProfissionaisVinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisVinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' Vehicle lists use the same flattening and nil rules as listaPenalidadeED, at positions
        ''' 12 through 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                Me.listaVeicVincDesvincEDField = value
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property listaVeiculosVinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosVinculadosField
            End Get
            Set
                Me.listaVeiculosVinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosVinculados")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other strings here, it has no Specified flag; presence is governed only by
        ''' whether the value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property
        
        ''' <summary>
        ''' These municipality names are independent of codMunicipio and codMunicipioSede, and
        ''' nothing in this class keeps a name matched to its code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeRegional() As String
            Get
                Return Me.nomeRegionalField
            End Get
            Set
                Me.nomeRegionalField = value
                Me.RaisePropertyChanged("nomeRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when nroIntDadosCredenciadoSpecified is True, so a record whose number is zero
        ''' and one with no number look the same unless the flag is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        Private nroIntDadosCredenciadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same value-plus-flag pair; when reading, check nroIntFiscalizacaoSpecified
        ''' before treating 0 as a real number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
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
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 22 makes this the last element of the record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True along with telefone, or the number is left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property
        Private telefoneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Handlers run synchronously inside whichever setter raised the event, on the caller's
        ''' thread, before the setter returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own property name as a string literal, so renaming a property
        ''' means updating that literal too, or listeners will see the old name. In Visual Basic,
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carried inside dadosCredenciadoED.dadosSessao. It uses the same namespace, Unqualified form
    ''' and explicit Order scheme, numbered 0 through 20.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The XML element names come from the public property names such as SES_Mensagem, not from
        ''' these lowercase field names.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Typed as Object, so each entry can be any runtime type. The serializer can only write
        ''' types it knows about, and it records each entry's type on its element with xsi:type.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' This Integer has no Specified flag, so SOE_CodOrganizacao is always written, as 0 if
        ''' never assigned.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Also has no flag, so the element is always emitted.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        ''' <summary>
        ''' Starts at Date.MinValue; it is written only when sOE_PrazoSisFieldSpecified is True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        ''' <summary>
        ''' Has no Specified flag, so SOE_VerificaAutorizacao is always written, as false by
        ''' default.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened into repeated SOE_Acoes elements at position 2, one per entry, each with its
        ''' own xsi:type. Nothing entries are written as nil elements because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' No flag is paired with this member, so the element appears in every serialized session.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, check this flag before using SOE_CodRetorno, because a 0 there may only
        ''' mean the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same untyped, flattened, nil-aware pattern as SOE_Acoes, at position 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, like the other unflagged value members of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' Only when this is True is SOE_NrDiasPrazoOpe written. On input it reports whether the
        ''' day count arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with SOE_PrazoSis. Leaving it False drops the date even if one was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        ''' <summary>
        ''' A string, so it is left out when Nothing and written as an empty element when empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        ''' <summary>
        ''' Unflagged, so the element is always sent, as 0 when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Governs SOE_Usuario the same way the other Specified flags do: False means no element is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the flagged members, a Boolean here cannot be left out, so receivers always see
        ''' either true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own event and helper, so listeners on a dadosCredenciadoED are
        ''' not told when its nested sessionED changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so serializing it writes an element with no children, and reading
    ''' it only checks that the element matches this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps one dadosCredenciadoED under a child element named arg0; serializing this object
    ''' serializes that whole record graph beneath it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to the record passed in, so later edits to that record show up when
        ''' this wrapper is serialized.
        ''' </summary>
        Private arg0Field As dadosCredenciadoED
        
        ''' <summary>
        ''' Replacing arg0 raises PropertyChanged here, but edits made inside the wrapped record
        ''' raise only on that record. A Nothing value omits the arg0 element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosCredenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shares the same notification rules as the other classes: it fires synchronously, and it
        ''' does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
