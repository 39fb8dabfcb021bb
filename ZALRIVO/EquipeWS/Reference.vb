' XML-serializable data classes for a team service: team records, the session data sent along with
' them, and an empty response type. Every property setter stores its value and then raises
' PropertyChanged with the property's own name, so bound UI or other listeners see each
' assignment. Element order on the wire follows each property's Order value, not its position in
' the class. Optional value-type elements are paired with a Boolean xxxSpecified property.
' XmlSerializer writes the element only when that flag is True and sets the flag to True when it
' reads the element back, so callers must set value and flag together.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace EquipeWS
    
    ''' <summary>
    ''' A team record: session data, description, member array, identifier, update sequence, five
    ''' distribution counters and a status code, serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://equipe.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class equipeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested session object, written as the first element; when Nothing, no dadosSessao
        ''' element is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Members are written as repeated equipeFiscal elements directly inside equipe, with no
        ''' wrapper element; a Nothing array writes none.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        ''' <summary>
        ''' Because Integer cannot be Nothing, the separate Specified flag below is the only way to
        ''' tell an absent identifier from one equal to zero.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        ''' <summary>
        ''' Defaults to False, so setting nroIntEquipe alone sends nothing; the flag must also be
        ''' set to True.
        ''' </summary>
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent as an element only when seqAtuFieldSpecified is True.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each of the five counters has its own flag, and setting one flag leaves the other four
        ''' unchanged.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127; assigning a larger Integer through a conversion throws an
        ''' overflow exception.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The event is raised after the store on every assignment, even when the new value equals
        ''' the old one.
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
        ''' IsNullable means a Nothing entry inside the array is written as an xsi:nil element
        ''' rather than skipped, so element positions stay aligned with array indexes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                Return Me.equipeFiscalField
            End Get
            Set
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this after the member elements; changing Order values reorders the XML,
        ''' and the receiving schema expects this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' XmlIgnore keeps the flag itself out of the XML, and the serializer finds it by the name
        ''' nroIntEquipe plus Specified. For example, nroIntEquipe = 5 with this flag False writes
        ''' no element, while the flag True writes nroIntEquipe with text 5.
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
        ''' Handled the same way as nroIntEquipe: it is written only together with seqAtuSpecified =
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' When a response is read, this becomes True only if a seqAtu element was present;
        ''' otherwise seqAtu stays 0.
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
        ''' The first of five distribution counters, with Orders 5 to 9, each written only when its
        ''' own Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Raises its own change notification, separate from the one for the counter value.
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
        ''' Receivers rely on Order 6 for this counter's position in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' Stored and sent on its own; the class does no checks against the other counters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Order 8 places this counter just before the general total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        ''' Stored as a separate value, not derived: the class never sums the other four counters,
        ''' so keeping them consistent is up to the caller or the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' If this stays False, the total is left out even when the other counters are sent.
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
        ''' Last element of the record, Order 10; it is written only when tpSituacaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Distinguishes an absent status from a status of 0, which is the default of SByte.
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
        ''' Stays Nothing until a handler subscribes; VB RaiseEvent then does nothing, so raising
        ''' with no listeners is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise it for their own properties; the name passed must
        ''' match the property name exactly, or bindings will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Session data sent alongside requests: message, client address, user and organization
    ''' identifiers, login details and deadlines. Only four of its value-type fields have Specified
    ''' flags; the rest are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://equipe.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields are left out of the XML when they are Nothing, because no IsNullable is
        ''' set on them.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Untyped items: the serializer writes each item with an xsi:type, so every item must be
        ''' of a type it knows.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Has no Specified flag, so it is always sent, as 0 when it was never set.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' Paired with sOE_CodRetornoFieldSpecified and left out unless that flag is True.
        ''' </summary>
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        ''' <summary>
        ''' Written as repeated SOE_Lista elements, and null entries become nil elements because
        ''' IsNullable is set.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long, with no Specified flag, so it is always written.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        ''' <summary>
        ''' Sent only when sOE_NrDiasPrazoOpeFieldSpecified is True.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date cannot be Nothing, so the Specified flag separates an absent deadline from the
        ''' default Date value.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        ''' <summary>
        ''' Always written, since it has no Specified partner.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        ''' <summary>
        ''' Optional, like SOE_CodRetorno: it is written only when sOE_UsuarioFieldSpecified is
        ''' True.
        ''' </summary>
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with no Specified flag, so false is sent explicitly rather than omitted.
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
        ''' Setting a new array raises PropertyChanged, but changing an item inside the existing
        ''' array does not.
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
        
        ''' <summary>
        ''' Together with SOE_CodRetornoSpecified below, this lets a response leave the return code
        ''' out entirely.
        ''' </summary>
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
        ''' Set to True during deserialization only when a SOE_CodRetorno element arrives.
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
        ''' Same element rules as SOE_Acoes: repeated unwrapped elements, nil for null entries, and
        ''' item types the serializer must know.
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
        ''' A setter that receives a value out of Long range fails in conversion before this code
        ''' runs.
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
        
        ''' <summary>
        ''' Without SOE_NrDiasPrazoOpeSpecified set to True, a value of 0 and a missing element look
        ''' the same to the caller.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlSerializer writes this as an xs:dateTime, with the time zone marker depending on the
        ''' Date's Kind.
        ''' </summary>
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
        ''' Must be True for the deadline to be sent, and is set to True on reading when the element
        ''' is present.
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
        ''' Plain string with no special handling; it is written as-is whenever it is not Nothing.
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
        ''' Order 17: it is always present in the output, because it has no Specified flag.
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
        
        ''' <summary>
        ''' Order 19; it is written only when SOE_UsuarioSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element, Order 20; it is always written.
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
        
        ''' <summary>
        ''' Same notification pattern as in equipeED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Subclasses must pass names that match real properties for bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty element; its change event exists only to
    ''' satisfy INotifyPropertyChanged, and nothing in this class raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://equipe.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Never called inside this class, because it has no properties; it is available to derived
        ''' types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
