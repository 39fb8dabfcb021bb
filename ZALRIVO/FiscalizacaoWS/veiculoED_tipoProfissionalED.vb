' Define four XML-serializable data classes, veiculoED, telefoneED, atividadeProfissionalED and
' tipoProfissionalED, whose public properties XmlSerializer writes and reads as child elements, in
' the sequence given by each Order value. Each Integer, SByte and Short property is paired with an
' XmlIgnore'd ...Specified flag. On writing, that flag decides whether the element is emitted; on
' reading, it records whether the element was present. Every setter stores its value first and
' then calls the class's own RaisePropertyChanged, so INotifyPropertyChanged listeners hear about
' each assignment. The classes share no state: each carries its own dadosSessao, and
' tipoProfissionalED holds a nested atividadeProfissionalED by reference.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' XmlType places veiculoED in the service's XML namespace, while the Unqualified form on each
    ''' property keeps the child element names unprefixed and out of that namespace.
    ''' DebuggerStepThrough makes the debugger step over these simple accessors, and
    ''' DesignerCategory("code") makes the IDE open the class as code rather than in a component
    ''' designer.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class veiculoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed backing field with no Specified companion, because Nothing already means
        ''' absent: XmlSerializer omits the dadosSessao element while this is Nothing and leaves it
        ''' Nothing when the element is missing on input.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private ensinaCNHField As String
        
        ''' <summary>
        ''' Integer fields default to 0, so 0 alone cannot tell a real zero from a missing element;
        ''' the matching ...FieldSpecified flag below carries that distinction.
        ''' </summary>
        Private k230AnoFabField As Integer
        
        ''' <summary>
        ''' False by default, so a freshly constructed veiculoED writes no k230AnoFab element until
        ''' a caller sets k230AnoFabSpecified to True.
        ''' </summary>
        Private k230AnoFabFieldSpecified As Boolean
        
        Private k230Categ2rField As String
        
        Private k230Categ4rField As String
        
        ''' <summary>
        ''' SByte holds only -128 through 127, so a wider number from the service cannot be stored
        ''' here and fails during deserialization instead of being truncated.
        ''' </summary>
        Private k230CategVinField As SByte
        
        Private k230CategVinFieldSpecified As Boolean
        
        Private k230CodClienteField As String
        
        Private k230CodRecursoField As Integer
        
        Private k230CodRecursoFieldSpecified As Boolean
        
        Private k230KmAtualField As Integer
        
        Private k230KmAtualFieldSpecified As Boolean
        
        Private k230MarcaField As String
        
        Private k230PendDoctoField As SByte
        
        Private k230PendDoctoFieldSpecified As Boolean
        
        Private k230PlacaField As String
        
        Private k230SamdDesvincField As Integer
        
        Private k230SamdDesvincFieldSpecified As Boolean
        
        Private k230SamdIpvaField As Integer
        
        Private k230SamdIpvaFieldSpecified As Boolean
        
        Private k230SamdLicencField As Integer
        
        Private k230SamdLicencFieldSpecified As Boolean
        
        Private k230SamdValidField As Integer
        
        Private k230SamdValidFieldSpecified As Boolean
        
        Private k230SamdVincField As Integer
        
        Private k230SamdVincFieldSpecified As Boolean
        
        Private k230SituacaoField As SByte
        
        Private k230SituacaoFieldSpecified As Boolean
        
        Private k230TpVeiculoField As String
        
        Private k230UfPlacaField As String
        
        Private k230VinculacaoField As SByte
        
        Private k230VinculacaoFieldSpecified As Boolean
        
        Private txtCategoriaField As String
        
        Private vencimentoLicenciamentoField As Integer
        
        Private vencimentoLicenciamentoFieldSpecified As Boolean
        
        Private vinculacaoField As String
        
        ''' <summary>
        ''' XmlSerializer requires Order on every serialized member once any member uses it; here 0
        ''' through 23 fix the element sequence, and a new property needs its own unique Order value
        ''' in the intended position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The assignment comes before the notification, so any handler that reads
                ' dadosSessao during PropertyChanged already sees the new value.
                Me.dadosSessaoField = value
                ' Raised on every set, even when the new value equals the old one, so listeners
                ' cannot treat the event as proof that the value changed.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ensinaCNH() As String
            Get
                Return Me.ensinaCNHField
            End Get
            Set
                Me.ensinaCNHField = value
                Me.RaisePropertyChanged("ensinaCNH")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k230AnoFab() As Integer
            Get
                Return Me.k230AnoFabField
            End Get
            Set
                ' Setting the value does not touch k230AnoFabSpecified. For example, with
                ' k230AnoFab = 2010 and the flag still False, the serializer writes no element, so
                ' callers must set both members.
                Me.k230AnoFabField = value
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer recognises a Boolean property named after a member plus "Specified".
        ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still reads it when
        ''' writing and sets it to True when the element appears on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230AnoFabSpecified() As Boolean
            Get
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set
                ' Clearing the flag hides the value from serialization but leaves k230AnoFabField
                ' as it was, so a later True brings back the old number.
                Me.k230AnoFabFieldSpecified = value
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k230Categ2r() As String
            Get
                Return Me.k230Categ2rField
            End Get
            Set
                Me.k230Categ2rField = value
                Me.RaisePropertyChanged("k230Categ2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k230Categ4r() As String
            Get
                Return Me.k230Categ4rField
            End Get
            Set
                Me.k230Categ4rField = value
                Me.RaisePropertyChanged("k230Categ4r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k230CategVin() As SByte
            Get
                Return Me.k230CategVinField
            End Get
            Set
                ' Because the type is SByte, an element such as 200 raises an
                ' InvalidOperationException wrapping an OverflowException during deserialization,
                ' which aborts reading of the whole object.
                Me.k230CategVinField = value
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CategVinSpecified() As Boolean
            Get
                Return Me.k230CategVinFieldSpecified
            End Get
            Set
                Me.k230CategVinFieldSpecified = value
                Me.RaisePropertyChanged("k230CategVinSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k230CodCliente() As String
            Get
                Return Me.k230CodClienteField
            End Get
            Set
                Me.k230CodClienteField = value
                Me.RaisePropertyChanged("k230CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k230CodRecurso() As Integer
            Get
                Return Me.k230CodRecursoField
            End Get
            Set
                Me.k230CodRecursoField = value
                Me.RaisePropertyChanged("k230CodRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CodRecursoSpecified() As Boolean
            Get
                Return Me.k230CodRecursoFieldSpecified
            End Get
            Set
                Me.k230CodRecursoFieldSpecified = value
                Me.RaisePropertyChanged("k230CodRecursoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k230KmAtual() As Integer
            Get
                Return Me.k230KmAtualField
            End Get
            Set
                ' Integer spans about ±2.1 billion; the setter accepts any value in that range,
                ' including negatives, with no range check.
                Me.k230KmAtualField = value
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230KmAtualSpecified() As Boolean
            Get
                Return Me.k230KmAtualFieldSpecified
            End Get
            Set
                Me.k230KmAtualFieldSpecified = value
                Me.RaisePropertyChanged("k230KmAtualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k230Marca() As String
            Get
                Return Me.k230MarcaField
            End Get
            Set
                Me.k230MarcaField = value
                Me.RaisePropertyChanged("k230Marca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set
                ' Any SByte is stored unchecked; the property alone gives no meaning to particular
                ' values.
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230PendDoctoSpecified() As Boolean
            Get
                Return Me.k230PendDoctoFieldSpecified
            End Get
            Set
                Me.k230PendDoctoFieldSpecified = value
                Me.RaisePropertyChanged("k230PendDoctoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set
                ' Strings have no Specified flag: Nothing omits the element on writing, while any
                ' assigned string, including an empty one, is written as an element.
                Me.k230PlacaField = value
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set
                ' k230SamdDesvinc, k230SamdIpva, k230SamdLicenc, k230SamdValid and k230SamdVinc
                ' each pair with their own flag, so any subset of the five can be sent; setting
                ' one flag never affects the others.
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdDesvincSpecified() As Boolean
            Get
                Return Me.k230SamdDesvincFieldSpecified
            End Get
            Set
                Me.k230SamdDesvincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdDesvincSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k230SamdIpva() As Integer
            Get
                Return Me.k230SamdIpvaField
            End Get
            Set
                Me.k230SamdIpvaField = value
                Me.RaisePropertyChanged("k230SamdIpva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdIpvaSpecified() As Boolean
            Get
                Return Me.k230SamdIpvaFieldSpecified
            End Get
            Set
                Me.k230SamdIpvaFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdIpvaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k230SamdLicenc() As Integer
            Get
                Return Me.k230SamdLicencField
            End Get
            Set
                Me.k230SamdLicencField = value
                Me.RaisePropertyChanged("k230SamdLicenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdLicencSpecified() As Boolean
            Get
                Return Me.k230SamdLicencFieldSpecified
            End Get
            Set
                Me.k230SamdLicencFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdLicencSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k230SamdValid() As Integer
            Get
                Return Me.k230SamdValidField
            End Get
            Set
                Me.k230SamdValidField = value
                Me.RaisePropertyChanged("k230SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdValidSpecified() As Boolean
            Get
                Return Me.k230SamdValidFieldSpecified
            End Get
            Set
                Me.k230SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdValidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k230SamdVinc() As Integer
            Get
                Return Me.k230SamdVincField
            End Get
            Set
                Me.k230SamdVincField = value
                Me.RaisePropertyChanged("k230SamdVinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdVincSpecified() As Boolean
            Get
                Return Me.k230SamdVincFieldSpecified
            End Get
            Set
                Me.k230SamdVincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdVincSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set
                ' k230Situacao is independent of k230Vinculacao and k230PendDocto, even though all
                ' three are SByte; the class applies no rule linking them.
                Me.k230SituacaoField = value
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SituacaoSpecified() As Boolean
            Get
                Return Me.k230SituacaoFieldSpecified
            End Get
            Set
                Me.k230SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set
                ' k230TpVeiculo is a free string, so the class neither validates nor normalises
                ' its content.
                Me.k230TpVeiculoField = value
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set
                ' Together with k230Placa, this is written at Order 19, after k230TpVeiculo and
                ' before k230Vinculacao, so both land in separate elements at distinct positions.
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set
                ' k230Vinculacao (SByte, Order 20) and vinculacao (String, Order 23) are separate
                ' elements with separate backing fields; assigning one does not update the other.
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230VinculacaoSpecified() As Boolean
            Get
                Return Me.k230VinculacaoFieldSpecified
            End Get
            Set
                Me.k230VinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230VinculacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set
                ' txtCategoria is stored separately from k230Categ2r and k230Categ4r; the class
                ' derives none of these from the others.
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set
                ' Like the other Integer members, this is written only while
                ' vencimentoLicenciamentoSpecified is True. For example, vencimentoLicenciamento =
                ' 0 with the flag True emits an element holding 0, while the same 0 with the flag
                ' False emits nothing.
                Me.vencimentoLicenciamentoField = value
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vencimentoLicenciamentoSpecified() As Boolean
            Get
                Return Me.vencimentoLicenciamentoFieldSpecified
            End Get
            Set
                Me.vencimentoLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("vencimentoLicenciamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set
                ' vinculacao has the highest Order (23), so its element is always the last child
                ' written for veiculoED.
                Me.vinculacaoField = value
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden delegate field named PropertyChangedEvent for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class funnels through this method, passing its own property name as
        ''' a string literal.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the check and the call, the local copy still holds the handlers and no
            ' NullReferenceException occurs.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so property sets silently skip
            ' notification, and that is the normal case during XmlSerializer reads.
            If (Not (propertyChanged) Is Nothing) Then
                ' The name is passed as given with no check. A misspelled literal in a setter
                ' still compiles, but listeners that match on the name will ignore the
                ' notification.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' telefoneED follows the same serialization and notification pattern as veiculoED, in the same
    ''' namespace, with Order values 0 through 5.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class telefoneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' k193CodEmpresa, k193Ddd, k193NroFone and k193NroRamal are strings, so leading zeros and
        ''' any formatting survive unchanged, and each is omitted only while it is Nothing.
        ''' </summary>
        Private k193CodEmpresaField As String
        
        Private k193DddField As String
        
        Private k193NroFoneField As String
        
        Private k193NroRamalField As String
        
        ''' <summary>
        ''' Short holds -32768 through 32767. It defaults to 0, and k193SeqFieldSpecified marks
        ''' whether that 0 is meant to be sent.
        ''' </summary>
        Private k193SeqField As Short
        
        Private k193SeqFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The sessionED reference is stored as given, so a caller that later changes that
                ' object changes what this telefoneED will serialize, and no PropertyChanged is
                ' raised here.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k193CodEmpresa() As String
            Get
                Return Me.k193CodEmpresaField
            End Get
            Set
                Me.k193CodEmpresaField = value
                Me.RaisePropertyChanged("k193CodEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k193Ddd() As String
            Get
                Return Me.k193DddField
            End Get
            Set
                Me.k193DddField = value
                Me.RaisePropertyChanged("k193Ddd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k193NroFone() As String
            Get
                Return Me.k193NroFoneField
            End Get
            Set
                Me.k193NroFoneField = value
                Me.RaisePropertyChanged("k193NroFone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k193NroRamal() As String
            Get
                Return Me.k193NroRamalField
            End Get
            Set
                Me.k193NroRamalField = value
                Me.RaisePropertyChanged("k193NroRamal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k193Seq() As Short
            Get
                Return Me.k193SeqField
            End Get
            Set
                ' For example, k193Seq = 3 with k193SeqSpecified True writes a k193Seq element
                ' holding 3; reading an input value above 32767 fails with an overflow during
                ' deserialization.
                Me.k193SeqField = value
                Me.RaisePropertyChanged("k193Seq")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k193SeqSpecified() As Boolean
            Get
                Return Me.k193SeqFieldSpecified
            End Get
            Set
                ' Toggling the flag raises "k193SeqSpecified", not "k193Seq", so listeners
                ' watching only k193Seq miss changes in whether it is sent.
                Me.k193SeqFieldSpecified = value
                Me.RaisePropertyChanged("k193SeqSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local copy of the event delegate as in veiculoED, for the same reason: the null
            ' check and the invocation use one snapshot.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' atividadeProfissionalED carries a session, a name and a Short k208TpProfis, and it can
    ''' appear either standalone or nested inside tipoProfissionalED.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class atividadeProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private k208NomeField As String
        
        ''' <summary>
        ''' k208TpProfis is independent of tipoProfissionalED.k206TpProfis; nothing in these classes
        ''' keeps the two values equal when one is nested in the other.
        ''' </summary>
        Private k208TpProfisField As Short
        
        Private k208TpProfisFieldSpecified As Boolean
        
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
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set
                ' k208Nome is a plain string with no length or content rule here, and Nothing
                ' omits its element.
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set
                ' As elsewhere, Specified only controls emission, so k208TpProfisField keeps its
                ' value while the flag is False.
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Snapshot of the hidden PropertyChangedEvent field, so the check and the call below
            ' see the same handler list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' tipoProfissionalED uses the same pattern as the other classes, but it places its nested
    ''' atividadeProfissionalED first, at Order 0, with dadosSessao at Order 1.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to a separate atividadeProfissionalED. PropertyChanged events raised
        ''' by that nested object are not forwarded to listeners on this tipoProfissionalED.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        Private dadosSessaoField As sessionED
        
        Private k206CodClienteField As String
        
        Private k206DocIdentField As String
        
        Private k206NomeField As String
        
        ''' <summary>
        ''' The three k206Samd fields, k206Situacao, k206Status and k206TpProfis each have their own
        ''' Specified flag, and the eleven value and flag fields are independent.
        ''' </summary>
        Private k206SamdHomolField As Integer
        
        Private k206SamdHomolFieldSpecified As Boolean
        
        Private k206SamdVenField As Integer
        
        Private k206SamdVenFieldSpecified As Boolean
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        Private k206SituacaoField As SByte
        
        Private k206SituacaoFieldSpecified As Boolean
        
        Private k206StatusField As SByte
        
        Private k206StatusFieldSpecified As Boolean
        
        Private k206TpProfisField As Short
        
        Private k206TpProfisFieldSpecified As Boolean
        
        Private k206UfDocIdentField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                ' Returns the stored reference itself, so edits made through the returned object
                ' show up in this instance's serialized output.
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                ' Nothing here omits the whole nested element when writing. On reading, an absent
                ' element leaves the field Nothing, so callers must check it before using it.
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Unlike the other classes, dadosSessao is written at position 1 here, so moving
                ' it back to 0 would change the element sequence this type produces.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                Return Me.k206DocIdentField
            End Get
            Set
                ' k206DocIdent and k206UfDocIdent are stored as separate strings, and the class
                ' does not check that either one is set when the other is.
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k206Nome() As String
            Get
                Return Me.k206NomeField
            End Get
            Set
                Me.k206NomeField = value
                Me.RaisePropertyChanged("k206Nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set
                ' Written only while k206SamdHomolSpecified is True; assigning a value here leaves
                ' that flag unchanged.
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdHomolSpecified() As Boolean
            Get
                Return Me.k206SamdHomolFieldSpecified
            End Get
            Set
                Me.k206SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdHomolSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenSpecified() As Boolean
            Get
                Return Me.k206SamdVenFieldSpecified
            End Get
            Set
                Me.k206SamdVenFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                Return Me.k206SituacaoField
            End Get
            Set
                ' k206Situacao and k206Status are both SByte and range-limited to -128 through
                ' 127, and either one can be sent without the other.
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                Return Me.k206StatusField
            End Get
            Set
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206StatusSpecified() As Boolean
            Get
                Return Me.k206StatusFieldSpecified
            End Get
            Set
                Me.k206StatusFieldSpecified = value
                Me.RaisePropertyChanged("k206StatusSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                Return Me.k206TpProfisField
            End Get
            Set
                ' For example, k206TpProfis = 5 with its flag True writes an element holding 5.
                ' Nested atividadeProfissionalED.k208TpProfis is written separately and is not
                ' checked against it.
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206TpProfisSpecified() As Boolean
            Get
                Return Me.k206TpProfisFieldSpecified
            End Get
            Set
                Me.k206TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k206TpProfisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                Return Me.k206UfDocIdentField
            End Get
            Set
                ' k206UfDocIdent has the highest Order (11) in this class, so it is the last
                ' element written.
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' The event field is per instance; subscribing to one tipoProfissionalED does not
        ''' subscribe to its nested atividadeProfissionalED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, so a handler shared by several instances can tell which object
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
