' Declares two XML-serializable record classes, veiculoED and dadosCredenciadoED, that
' XmlSerializer reads from and writes to elements in the XML namespace named on each class, with
' child elements written unqualified and in the fixed sequence given by each Order value. Each
' class is a flat set of properties over private backing fields, and every setter stores the value
' and then raises PropertyChanged with the property's name. Optional value-type members come in
' pairs: the value and a companion Specified flag that XmlSerializer checks on write and sets on
' read, so a caller must set both for a value to be sent. dadosCredenciadoED also carries arrays
' of penalidadeED, profisVincDesvincED and veicVincDesvincED items, each written as a run of
' repeated sibling elements. Both classes embed a sessionED under dadosSessao, at a different
' position in each sequence.
Namespace RelatorioWS

    ''' <summary>
    ''' Record exchanged through XmlSerializer; XmlType puts the type in the given namespace,
    ''' Serializable also allows runtime field serialization, DebuggerStepThrough makes the debugger
    ''' step over its trivial members, and DesignerCategory("code") keeps the designer from treating
    ''' it as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.example/")>  _
    Public Class veiculoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for dadosSessao, the first element (Order 0) of this record's sequence.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private ensinaCNHField As String

        ''' <summary>
        ''' An Integer cannot be Nothing, so an absent element and a real zero both leave this at 0;
        ''' the paired flag below is what tells them apart.
        ''' </summary>
        Private k230AnoFabField As Integer

        ''' <summary>
        ''' Example: reading XML with no k230AnoFab element leaves 0 here and False in this flag,
        ''' while reading an element whose text is 0 leaves 0 and True; on write the element is
        ''' emitted only when this flag is True.
        ''' </summary>
        Private k230AnoFabFieldSpecified As Boolean

        ''' <summary>
        ''' String members have no Specified partner: a Nothing value is simply omitted on write and
        ''' stays Nothing when the element is absent on read.
        ''' </summary>
        Private k230Categ2rField As String

        Private k230Categ4rField As String

        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 through 127 fit; incoming text outside that range
        ''' makes Deserialize throw instead of truncating.
        ''' </summary>
        Private k230CategVinField As SByte

        Private k230CategVinFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as text rather than a number, so whatever characters arrive are preserved as they
        ''' are.
        ''' </summary>
        Private k230CodClienteField As String

        Private k230CodRecursoField As Integer

        Private k230CodRecursoFieldSpecified As Boolean

        Private k230KmAtualField As Integer

        Private k230KmAtualFieldSpecified As Boolean

        Private k230MarcaField As String

        ''' <summary>
        ''' Another SByte value paired with its own flag; both must be set for the element to be
        ''' written.
        ''' </summary>
        Private k230PendDoctoField As SByte

        Private k230PendDoctoFieldSpecified As Boolean

        Private k230PlacaField As String

        ''' <summary>
        ''' The five k230Samd Integer fields that follow all use the same value-plus-flag pair, and
        ''' each flag is independent, so sending one of them does not send the others.
        ''' </summary>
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

        ''' <summary>
        ''' SByte value with its own flag; same range limits as k230CategVin.
        ''' </summary>
        Private k230SituacaoField As SByte

        Private k230SituacaoFieldSpecified As Boolean

        Private k230TpVeiculoField As String

        Private k230UfPlacaField As String

        ''' <summary>
        ''' k230Vinculacao (SByte, Order 20) and vinculacao (String, Order 23) are separate elements
        ''' with separate storage; setting one never changes the other.
        ''' </summary>
        Private k230VinculacaoField As SByte

        Private k230VinculacaoFieldSpecified As Boolean

        Private txtCategoriaField As String

        ''' <summary>
        ''' Integer with a paired flag; a default 0 with the flag False is omitted on write.
        ''' </summary>
        Private vencimentoLicenciamentoField As Integer

        Private vencimentoLicenciamentoFieldSpecified As Boolean

        Private vinculacaoField As String

        ''' <summary>
        ''' Order fixes the element's position on write and the position expected on read; once any
        ''' member carries Order, XmlSerializer requires it on every serialized member of the type,
        ''' or it throws when building the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Notification follows the assignment, so a handler that reads the property sees
                ' the new value; there is no equality check, so assigning the same value again
                ' still raises the event.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Second element in the sequence; Nothing is omitted on write.
        ''' </summary>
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

        ''' <summary>
        ''' Setting this value does not touch k230AnoFabSpecified; unless that flag is also set
        ''' True, the new value is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k230AnoFab() As Integer
            Get
                Return Me.k230AnoFabField
            End Get
            Set
                Me.k230AnoFabField = value
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; XmlSerializer finds it by the name pattern
        ''' member plus Specified and uses it to decide whether k230AnoFab is written and to record
        ''' whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230AnoFabSpecified() As Boolean
            Get
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set
                Me.k230AnoFabFieldSpecified = value
                ' The flag raises its own notification under its own name, so setting a value and
                ' its flag produces two separate events.
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Plain string element at Order 3, written only when not Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' SByte element at Order 5; governed by k230CategVinSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k230CategVin() As SByte
            Get
                Return Me.k230CategVinField
            End Get
            Set
                Me.k230CategVinField = value
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for k230CategVin to be emitted; after deserialization it is True only when
        ''' the element was present.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 7, sent only when k230CodRecursoSpecified is True.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for k230CodRecurso, set by XmlSerializer on read when the element appears.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 8; a value of 0 is still sent if its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k230KmAtual() As Integer
            Get
                Return Me.k230KmAtualField
            End Get
            Set
                Me.k230KmAtualField = value
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k230KmAtual; False suppresses the element even when the value is
        ''' nonzero.
        ''' </summary>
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

        ''' <summary>
        ''' SByte element at Order 10, subject to the xs:byte range and to k230PendDoctoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k230PendDocto.
        ''' </summary>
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

        ''' <summary>
        ''' String element at Order 11; no flag, Nothing means omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set
                Me.k230PlacaField = value
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property

        ''' <summary>
        ''' First of five Integer elements at Orders 12 through 16, each sent only when its own
        ''' Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k230SamdDesvinc.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 13.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for k230SamdIpva.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 14.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for k230SamdLicenc.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 15.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for k230SamdValid.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 16, the last of the k230Samd run.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for k230SamdVinc.
        ''' </summary>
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

        ''' <summary>
        ''' SByte element at Order 17, subject to the xs:byte range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set
                Me.k230SituacaoField = value
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k230Situacao.
        ''' </summary>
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

        ''' <summary>
        ''' String element at Order 18.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set
                Me.k230TpVeiculoField = value
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property

        ''' <summary>
        ''' String element at Order 19.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property

        ''' <summary>
        ''' SByte element at Order 20; independent of the vinculacao string at Order 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for k230Vinculacao.
        ''' </summary>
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

        ''' <summary>
        ''' String element at Order 21.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 22, sent only with its flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set
                Me.vencimentoLicenciamentoField = value
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for vencimentoLicenciamento.
        ''' </summary>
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

        ''' <summary>
        ''' Last element, Order 23; a new member added to this record needs its own Order value that
        ''' fits the expected sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set
                Me.vinculacaoField = value
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in this class; with no handlers attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can notify under its own names; the argument is not checked
        ''' against real property names, so a mistyped name notifies under that wrong name without
        ''' error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Second record type, built on the same pattern of ordered unqualified elements, Specified
    ''' flags for optional value types, and a notification on every set; the order of the attributes
    ''' here has no effect.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.example/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Integer with a paired flag; 0 with the flag False means the element was absent or is not
        ''' to be sent.
        ''' </summary>
        Private cepField As Integer

        Private cepFieldSpecified As Boolean

        ''' <summary>
        ''' codMunicipio and codMunicipioSede are separate Integer elements, each with its own flag.
        ''' </summary>
        Private codMunicipioField As Integer

        Private codMunicipioFieldSpecified As Boolean

        Private codMunicipioSedeField As Integer

        Private codMunicipioSedeFieldSpecified As Boolean

        ''' <summary>
        ''' Short maps to xs:short, so only -32768 through 32767 fit; larger incoming values make
        ''' Deserialize throw.
        ''' </summary>
        Private codRegionalField As Short

        Private codRegionalFieldSpecified As Boolean

        ''' <summary>
        ''' Same sessionED type as in veiculoED, but here it is the fifth element (Order 4), not the
        ''' first.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date is written as xs:dateTime; when the element is absent this stays at Date's default
        ''' and the flag stays False.
        ''' </summary>
        Private dthValidadeCredenField As Date

        Private dthValidadeCredenFieldSpecified As Boolean

        Private enderecoField As String

        Private indResponsavelPresenteField As String

        ''' <summary>
        ''' The array fields that follow hold repeated child elements; the three profisVincDesvincED
        ''' arrays share one item type, as do the three veicVincDesvincED arrays, and are told apart
        ''' only by element name.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED

        Private listaProfisVincDesvincEDField() As profisVincDesvincED

        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED

        Private listaProfissionaisVinculadosField() As profisVincDesvincED

        Private listaVeicVincDesvincEDField() As veicVincDesvincED

        Private listaVeiculosDesvinculadosField() As veicVincDesvincED

        Private listaVeiculosVinculadosField() As veicVincDesvincED

        Private nomeField As String

        Private nomeFantasiaField As String

        Private nomeMunicipioField As String

        Private nomeMunicipioSedeField As String

        Private nomeRegionalField As String

        ''' <summary>
        ''' Integer with a paired flag, sent only when the flag is True.
        ''' </summary>
        Private nroIntDadosCredenciadoField As Integer

        Private nroIntDadosCredenciadoFieldSpecified As Boolean

        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Long maps to xs:long; paired with telefoneFieldSpecified.
        ''' </summary>
        Private telefoneField As Long

        Private telefoneFieldSpecified As Boolean

        ''' <summary>
        ''' First element (Order 0); written only when cepSpecified is True.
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
        ''' Presence flag for cep.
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
        ''' Integer element at Order 1.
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

        ''' <summary>
        ''' Presence flag for codMunicipio.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 2.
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

        ''' <summary>
        ''' Presence flag for codMunicipioSede.
        ''' </summary>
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

        ''' <summary>
        ''' Short element at Order 3.
        ''' </summary>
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

        ''' <summary>
        ''' Presence flag for codRegional.
        ''' </summary>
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
        ''' Date element at Order 5, governed by dthValidadeCredenSpecified.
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
        ''' Presence flag for dthValidadeCreden; without it set, an assigned date is not sent.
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
        ''' XmlElement on an array gives no wrapper: a two-item array becomes two consecutive
        ''' listaPenalidadeED elements at this position. IsNullable makes a Nothing entry write an
        ''' element with xsi:nil="true". A Nothing array writes nothing at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                Return Me.listaPenalidadeEDField
            End Get
            Set
                ' The setter replaces the whole array reference; changing an item inside the array
                ' raises no PropertyChanged, since only this setter raises the event.
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Repeated profisVincDesvincED elements at Order 9, with the same wrapperless, nil-capable
        ''' layout as listaPenalidadeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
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
        ''' Same item type as listaProfisVincDesvincED, kept apart by its element name at Order 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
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
        ''' Same item type again, at Order 11 under its own element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)>  _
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
        ''' Repeated veicVincDesvincED elements at Order 12, same layout rules as the other arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                Me.listaVeicVincDesvincEDField = value
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property

        ''' <summary>
        ''' Same item type as listaVeicVincDesvincED, at Order 13.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property

        ''' <summary>
        ''' Same item type, at Order 14; replacing the array is the only change that notifies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=14)>  _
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
        ''' String element at Order 15; Nothing is omitted.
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

        ''' <summary>
        ''' String element at Order 16.
        ''' </summary>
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
        ''' String element at Order 17.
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

        ''' <summary>
        ''' String element at Order 18.
        ''' </summary>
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

        ''' <summary>
        ''' String element at Order 19.
        ''' </summary>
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
        ''' Integer element at Order 20, sent only when its flag is True.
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

        ''' <summary>
        ''' Presence flag for nroIntDadosCredenciado.
        ''' </summary>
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

        ''' <summary>
        ''' Integer element at Order 21.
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

        ''' <summary>
        ''' Presence flag for nroIntFiscalizacao.
        ''' </summary>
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

        ''' <summary>
        ''' Last element, Order 22; a Long, sent only with telefoneSpecified True.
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
        ''' Presence flag for telefone.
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

        ''' <summary>
        ''' Separate event from veiculoED's; each instance notifies only its own subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same contract as in veiculoED: the name passed is not validated, and the event fires on
        ''' every call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
