' Carries one media item as XML between client and service: nomeArquivo, caminhoArquivo, a text
' payload in blobMidiaW, a size, a Short type code, indRelatorio, an avaliacaoED, session and
' controlePropriedades objects, and four further integer numbers. XmlSerializer writes the public
' properties in Order 0 through 13, and each setter stores into its field and then calls
' RaisePropertyChanged. Seven value-typed members, one Short and six Integers, each pair with an
' XmlIgnore'd Specified flag that decides whether the element is written at all. String members
' are omitted when Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics

Namespace DadosCredenciadoWS
	
	''' <summary>
	''' Every serialized property here carries an Order value, and a new element must get one too.
	''' Its position among 0 to 13 fixes where it appears in the XML sequence.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")> Public Class midiaED
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private avaliacaoEDField As avaliacaoED
		
		''' <summary>
		''' Held as a String, so the serializer writes it as escaped element text as it stands. It
		''' is not handled as binary data.
		''' </summary>
		Private blobMidiaWField As String
		
		Private caminhoArquivoField As String
		
		''' <summary>
		''' A Short, so the type code holds only -32768 to 32767. With Option Strict Off, a wider
		''' Integer assigned to codGddTipoMidia is converted implicitly and throws OverflowException
		''' when it is out of range, for example 40000.
		''' </summary>
		Private codGddTipoMidiaField As Short
		
		Private codGddTipoMidiaFieldSpecified As Boolean
		
		Private controlePropriedadesField As controlePropriedades
		
		Private dadosSessaoField As sessionED
		
		Private indRelatorioField As String
		
		Private nomeArquivoField As String
		
		Private nroIntAvaliacaoField As Integer
		
		Private nroIntAvaliacaoFieldSpecified As Boolean
		
		Private nroIntComplementacaoFiscField As Integer
		
		Private nroIntComplementacaoFiscFieldSpecified As Boolean
		
		Private nroIntExpedienteField As Integer
		
		Private nroIntExpedienteFieldSpecified As Boolean
		
		Private nroIntFiscalizacaoField As Integer
		
		Private nroIntFiscalizacaoFieldSpecified As Boolean
		
		Private nroIntMidiaField As Integer
		
		Private nroIntMidiaFieldSpecified As Boolean
		
		''' <summary>
		''' tamanho_midia is an Integer, so a size above 2147483647 cannot be held. It is sent only
		''' when tamanho_midiaSpecified is True.
		''' </summary>
		Private tamanho_midiaField As Integer
		
		Private tamanho_midiaFieldSpecified As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> Public Property avaliacaoED() As avaliacaoED
			Get
				Return Me.avaliacaoEDField
			End Get
			Set
				Me.avaliacaoEDField = value
				Me.RaisePropertyChanged("avaliacaoED")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> Public Property blobMidiaW() As String
			Get
				Return Me.blobMidiaWField
			End Get
			Set
				' A blobMidiaW of Nothing is omitted from the XML rather than written as an
				' element.
				Me.blobMidiaWField = value
				Me.RaisePropertyChanged("blobMidiaW")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> Public Property caminhoArquivo() As String
			Get
				Return Me.caminhoArquivoField
			End Get
			Set
				Me.caminhoArquivoField = value
				Me.RaisePropertyChanged("caminhoArquivo")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> Public Property codGddTipoMidia() As Short
			Get
				Return Me.codGddTipoMidiaField
			End Get
			Set
				' Assigning a code does not set codGddTipoMidiaSpecified, so both must be set. For
				' example, codGddTipoMidia = 3 with the flag False writes no codGddTipoMidia
				' element.
				Me.codGddTipoMidiaField = value
				Me.RaisePropertyChanged("codGddTipoMidia")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property codGddTipoMidiaSpecified() As Boolean
			Get
				Return Me.codGddTipoMidiaFieldSpecified
			End Get
			Set
				' XmlSerializer sets this flag to True while reading when the codGddTipoMidia
				' element is present, so False after reading means absent, not zero.
				Me.codGddTipoMidiaFieldSpecified = value
				Me.RaisePropertyChanged("codGddTipoMidiaSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> Public Property controlePropriedades() As controlePropriedades
			Get
				Return Me.controlePropriedadesField
			End Get
			Set
				Me.controlePropriedadesField = value
				Me.RaisePropertyChanged("controlePropriedades")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> Public Property indRelatorio() As String
			Get
				Return Me.indRelatorioField
			End Get
			Set
				Me.indRelatorioField = value
				Me.RaisePropertyChanged("indRelatorio")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> Public Property nomeArquivo() As String
			Get
				Return Me.nomeArquivoField
			End Get
			Set
				Me.nomeArquivoField = value
				Me.RaisePropertyChanged("nomeArquivo")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> Public Property nroIntAvaliacao() As Integer
			Get
				Return Me.nroIntAvaliacaoField
			End Get
			Set
				' Like the other numbers here, nroIntAvaliacao defaults to 0. Only the matching
				' Specified flag tells the serializer whether to send it.
				Me.nroIntAvaliacaoField = value
				Me.RaisePropertyChanged("nroIntAvaliacao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property nroIntAvaliacaoSpecified() As Boolean
			Get
				Return Me.nroIntAvaliacaoFieldSpecified
			End Get
			Set
				Me.nroIntAvaliacaoFieldSpecified = value
				Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> Public Property nroIntComplementacaoFisc() As Integer
			Get
				Return Me.nroIntComplementacaoFiscField
			End Get
			Set
				Me.nroIntComplementacaoFiscField = value
				Me.RaisePropertyChanged("nroIntComplementacaoFisc")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property nroIntComplementacaoFiscSpecified() As Boolean
			Get
				Return Me.nroIntComplementacaoFiscFieldSpecified
			End Get
			Set
				Me.nroIntComplementacaoFiscFieldSpecified = value
				Me.RaisePropertyChanged("nroIntComplementacaoFiscSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> Public Property nroIntExpediente() As Integer
			Get
				Return Me.nroIntExpedienteField
			End Get
			Set
				' nroIntExpediente and nroIntExpedienteSpecified form one pair. Copying one
				' without the other between objects can drop or add the element.
				Me.nroIntExpedienteField = value
				Me.RaisePropertyChanged("nroIntExpediente")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property nroIntExpedienteSpecified() As Boolean
			Get
				Return Me.nroIntExpedienteFieldSpecified
			End Get
			Set
				Me.nroIntExpedienteFieldSpecified = value
				Me.RaisePropertyChanged("nroIntExpedienteSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> Public Property nroIntFiscalizacao() As Integer
			Get
				Return Me.nroIntFiscalizacaoField
			End Get
			Set
				Me.nroIntFiscalizacaoField = value
				Me.RaisePropertyChanged("nroIntFiscalizacao")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property nroIntFiscalizacaoSpecified() As Boolean
			Get
				Return Me.nroIntFiscalizacaoFieldSpecified
			End Get
			Set
				Me.nroIntFiscalizacaoFieldSpecified = value
				Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> Public Property nroIntMidia() As Integer
			Get
				Return Me.nroIntMidiaField
			End Get
			Set
				' A zero nroIntMidia is still written when nroIntMidiaSpecified is True, so the
				' flag, not the value, decides whether the element is present.
				Me.nroIntMidiaField = value
				Me.RaisePropertyChanged("nroIntMidia")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property nroIntMidiaSpecified() As Boolean
			Get
				Return Me.nroIntMidiaFieldSpecified
			End Get
			Set
				Me.nroIntMidiaFieldSpecified = value
				Me.RaisePropertyChanged("nroIntMidiaSpecified")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> Public Property tamanho_midia() As Integer
			Get
				Return Me.tamanho_midiaField
			End Get
			Set
				' Setting tamanho_midia raises one event for the value, and setting
				' tamanho_midiaSpecified afterwards raises a second, separate event.
				Me.tamanho_midiaField = value
				Me.RaisePropertyChanged("tamanho_midia")
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> Public Property tamanho_midiaSpecified() As Boolean
			Get
				Return Me.tamanho_midiaFieldSpecified
			End Get
			Set
				Me.tamanho_midiaFieldSpecified = value
				Me.RaisePropertyChanged("tamanho_midiaSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Raised once per setter call, for all fourteen serialized properties and seven Specified
		''' flags alike.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Passes the literal property name given by the caller, so a renamed property needs its
		''' string updated, because listeners match on the text. It fires on every assignment,
		''' whether or not the value changed, and does nothing if no handler is subscribed.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
End Namespace
