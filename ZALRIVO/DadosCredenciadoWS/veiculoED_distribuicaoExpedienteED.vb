' Holds two XML data shapes, veiculoED and distribuicaoExpedienteED, that XmlSerializer maps to
' and from elements in the namespace named by each XmlTypeAttribute. Every public property stores
' into one private field and then calls RaisePropertyChanged with its own name, so a bound
' listener sees every assignment. Integer, SByte and Date members each pair with an XmlIgnore'd
' Specified flag. That flag decides whether the element is written and records whether it was
' read, while strings and nested objects are written only when not Nothing. On the wire, element
' order follows the Order numbers on the attributes, not the order the fields are declared in.
Namespace DadosCredenciadoWS

    '''<remarks/>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.procergs.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class veiculoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nested session element sent first (Order 0). Its content follows the rules of sessionED,
        ''' and it is left out of the XML entirely while the field is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        Private ensinaCNHField As String
        ''' <summary>
        ''' Value and flag form a pair. The Integer defaults to 0, which cannot be told apart from
        ''' an absent element, so the Boolean after it carries presence instead.
        ''' </summary>
        Private k230AnoFabField As Integer
        ''' <summary>
        ''' False by default. While False, k230AnoFab is skipped on write even if a value was
        ''' assigned, and XmlSerializer sets it to True when the element is present on read.
        ''' </summary>
        Private k230AnoFabFieldSpecified As Boolean
        Private k230Categ2rField As String
        Private k230Categ4rField As String
        ''' <summary>
        ''' SByte holds only -128 to 127. An incoming XML value outside that range makes
        ''' deserialization fail rather than wrap around.
        ''' </summary>
        Private k230CategVinField As SByte
        Private k230CategVinFieldSpecified As Boolean
        Private k230CodClienteField As String
        ''' <summary>
        ''' Same value-plus-flag pairing as the year field. A 0 with its flag True is written as an
        ''' explicit 0 element, unlike a 0 with the flag False.
        ''' </summary>
        Private k230CodRecursoField As Integer
        Private k230CodRecursoFieldSpecified As Boolean
        Private k230KmAtualField As Integer
        Private k230KmAtualFieldSpecified As Boolean
        Private k230MarcaField As String
        Private k230PendDoctoField As SByte
        Private k230PendDoctoFieldSpecified As Boolean
        ''' <summary>
        ''' Strings carry no Specified flag. Nothing omits the element, while an empty string still
        ''' writes an empty element.
        ''' </summary>
        Private k230PlacaField As String
        ''' <summary>
        ''' The five k230Samd Integer fields from here on each have their own flag, so any subset of
        ''' them can be sent. Setting one flag never affects the others.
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
        Private k230SituacaoField As SByte
        Private k230SituacaoFieldSpecified As Boolean
        Private k230TpVeiculoField As String
        Private k230UfPlacaField As String
        ''' <summary>
        ''' SByte paired with a flag, separate from the String field vinculacaoField further down,
        ''' which is a different element.
        ''' </summary>
        Private k230VinculacaoField As SByte
        Private k230VinculacaoFieldSpecified As Boolean
        Private txtCategoriaField As String
        ''' <summary>
        ''' Integer with its own Specified flag like the k230 numeric group, serialized as element
        ''' 22 just before the vinculacao string.
        ''' </summary>
        Private vencimentoLicenciamentoField As Integer
        Private vencimentoLicenciamentoFieldSpecified As Boolean
        Private vinculacaoField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the field as stored, with no presence check. An unset member reads as
                ' Nothing here.
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                ' Stores before notifying, so a handler that reads dadosSessao inside the event
                ' already sees the new object.
                Me.dadosSessaoField = value
                ' Fires on every assignment with no equality test, so assigning the same reference
                ' again still raises PropertyChanged.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property ensinaCNH() As String
            Get
                Return Me.ensinaCNHField
            End Get
            Set(value As String)
                Me.ensinaCNHField = value
                Me.RaisePropertyChanged("ensinaCNH")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property k230AnoFab() As Integer
            Get
                ' Returns the raw year even while k230AnoFabSpecified is False. Callers must read
                ' the flag to tell a real 0 from an absent element.
                Return Me.k230AnoFabField
            End Get
            Set(value As Integer)
                ' Assigning here leaves k230AnoFabSpecified untouched. For example, k230AnoFab =
                ' 12 on its own writes no element, and only adding k230AnoFabSpecified = True
                ' makes the serializer emit 12.
                Me.k230AnoFabField = value
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230AnoFabSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
                ' k230AnoFab purely by the member name plus "Specified", so renaming either
                ' property silently breaks the link.
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k230AnoFabFieldSpecified = value
                ' Raises its own notification apart from the value's, so a caller that sets both
                ' the value and the flag produces two events, in the order of the assignments.
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property k230Categ2r() As String
            Get
                Return Me.k230Categ2rField
            End Get
            Set(value As String)
                ' Stored without trimming or length checks; the text assigned is what gets written
                ' as element content.
                Me.k230Categ2rField = value
                Me.RaisePropertyChanged("k230Categ2r")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property k230Categ4r() As String
            Get
                Return Me.k230Categ4rField
            End Get
            Set(value As String)
                Me.k230Categ4rField = value
                Me.RaisePropertyChanged("k230Categ4r")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property k230CategVin() As SByte
            Get
                ' A negative stored value such as -1 keeps its sign when a caller widens it to
                ' Integer.
                Return Me.k230CategVinField
            End Get
            Set(value As SByte)
                ' Like the other value-type setters, this does not switch k230CategVinSpecified
                ' on; the flag must be set separately for the element to be sent.
                Me.k230CategVinField = value
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230CategVinSpecified() As Boolean
            Get
                ' Reads True after deserialization only if a k230CategVin element was present;
                ' otherwise it stays at its default False.
                Return Me.k230CategVinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k230CategVinFieldSpecified = value
                Me.RaisePropertyChanged("k230CategVinSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property k230CodCliente() As String
            Get
                ' Plain string element with Order 6. It is read and written independently of the
                ' numeric k230CodRecurso that follows it.
                Return Me.k230CodClienteField
            End Get
            Set(value As String)
                Me.k230CodClienteField = value
                Me.RaisePropertyChanged("k230CodCliente")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property k230CodRecurso() As Integer
            Get
                Return Me.k230CodRecursoField
            End Get
            Set(value As Integer)
                ' An Integer accepts any 32-bit value; no range or sign check is made before
                ' storing and notifying.
                Me.k230CodRecursoField = value
                Me.RaisePropertyChanged("k230CodRecurso")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230CodRecursoSpecified() As Boolean
            Get
                ' Presence flag for k230CodRecurso, which lets a 0 code be sent deliberately
                ' rather than treated as missing.
                Return Me.k230CodRecursoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k230CodRecursoFieldSpecified = value
                Me.RaisePropertyChanged("k230CodRecursoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property k230KmAtual() As Integer
            Get
                ' Returns the stored count even if it was never received; check
                ' k230KmAtualSpecified first.
                Return Me.k230KmAtualField
            End Get
            Set(value As Integer)
                Me.k230KmAtualField = value
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230KmAtualSpecified() As Boolean
            Get
                Return Me.k230KmAtualFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting this back to False after a value was sent removes the element from the
                ' next serialization without clearing k230KmAtualField.
                Me.k230KmAtualFieldSpecified = value
                Me.RaisePropertyChanged("k230KmAtualSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property k230Marca() As String
            Get
                Return Me.k230MarcaField
            End Get
            Set(value As String)
                ' Element Order 9 places this string between k230KmAtual and k230PendDocto in the
                ' XML, whatever the field order above.
                Me.k230MarcaField = value
                Me.RaisePropertyChanged("k230Marca")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set(value As SByte)
                ' Same SByte range limit as the other SByte members; storing does not set
                ' k230PendDoctoSpecified.
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230PendDoctoSpecified() As Boolean
            Get
                Return Me.k230PendDoctoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Independent of every other flag in the class; each value-type element is
                ' switched on or off by its own flag only.
                Me.k230PendDoctoFieldSpecified = value
                Me.RaisePropertyChanged("k230PendDoctoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set(value As String)
                ' String element with no presence flag, so Nothing here means the element is
                ' absent from the output.
                Me.k230PlacaField = value
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set(value As Integer)
                ' First of the five k230Samd Integers, which occupy Orders 12 to 16 in consecutive
                ' positions.
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SamdDesvincSpecified() As Boolean
            Get
                Return Me.k230SamdDesvincFieldSpecified
            End Get
            Set(value As Boolean)
                ' Pairs with k230SamdDesvinc by name, so it must stay spelled as the property plus
                ' the Specified suffix.
                Me.k230SamdDesvincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdDesvincSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property k230SamdIpva() As Integer
            Get
                Return Me.k230SamdIpvaField
            End Get
            Set(value As Integer)
                ' Stored value has no link to k230SamdIpvaSpecified; a value of 0 with the flag
                ' True still produces an element.
                Me.k230SamdIpvaField = value
                Me.RaisePropertyChanged("k230SamdIpva")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SamdIpvaSpecified() As Boolean
            Get
                Return Me.k230SamdIpvaFieldSpecified
            End Get
            Set(value As Boolean)
                ' Deserialization calls this setter when the element is present, which is how
                ' callers learn the value was actually received.
                Me.k230SamdIpvaFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdIpvaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property k230SamdLicenc() As Integer
            Get
                Return Me.k230SamdLicencField
            End Get
            Set(value As Integer)
                ' No validation ties this Integer to any other field; each Samd value is stored as
                ' given.
                Me.k230SamdLicencField = value
                Me.RaisePropertyChanged("k230SamdLicenc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SamdLicencSpecified() As Boolean
            Get
                Return Me.k230SamdLicencFieldSpecified
            End Get
            Set(value As Boolean)
                ' Clearing this flag drops the k230SamdLicenc element on write while the stored
                ' number remains readable through the getter.
                Me.k230SamdLicencFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdLicencSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
        Public Property k230SamdValid() As Integer
            Get
                Return Me.k230SamdValidField
            End Get
            Set(value As Integer)
                ' Order 15 keeps this element between k230SamdLicenc and k230SamdVinc in the XML.
                Me.k230SamdValidField = value
                Me.RaisePropertyChanged("k230SamdValid")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SamdValidSpecified() As Boolean
            Get
                Return Me.k230SamdValidFieldSpecified
            End Get
            Set(value As Boolean)
                ' Like every setter here, this raises its notification even when the new flag
                ' equals the old one.
                Me.k230SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdValidSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
        Public Property k230SamdVinc() As Integer
            Get
                Return Me.k230SamdVincField
            End Get
            Set(value As Integer)
                ' Last of the Samd Integers; together with the flag below it, it follows the same
                ' pairing rule as its siblings.
                Me.k230SamdVincField = value
                Me.RaisePropertyChanged("k230SamdVinc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SamdVincSpecified() As Boolean
            Get
                Return Me.k230SamdVincFieldSpecified
            End Get
            Set(value As Boolean)
                ' Controls only k230SamdVinc, leaving the other Samd flags as they were.
                Me.k230SamdVincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdVincSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set(value As SByte)
                ' SByte element with Order 17. A value that arrives outside -128 to 127 stops
                ' deserialization of the whole object.
                Me.k230SituacaoField = value
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230SituacaoSpecified() As Boolean
            Get
                Return Me.k230SituacaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Without this flag, a stored 0 and a missing k230Situacao element look identical
                ' to readers of the getter.
                Me.k230SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230SituacaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set(value As String)
                ' String element; an empty string and Nothing serialize differently, as an empty
                ' element versus no element.
                Me.k230TpVeiculoField = value
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set(value As String)
                ' Order 19 places this string between k230TpVeiculo and k230Vinculacao on the
                ' wire.
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set(value As SByte)
                ' SByte value serialized at Order 20. This is not the String vinculacao at Order
                ' 23, which has its own field and notification name.
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property k230VinculacaoSpecified() As Boolean
            Get
                Return Me.k230VinculacaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Only this flag governs whether k230Vinculacao is written; vinculacao, being a
                ' string, never looks at it.
                Me.k230VinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230VinculacaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set(value As String)
                ' Plain string stored and announced with no checks, written at Order 21.
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set(value As Integer)
                ' Integer stored as given, with no conversion or range test; sending it still
                ' needs vencimentoLicenciamentoSpecified set to True.
                Me.vencimentoLicenciamentoField = value
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vencimentoLicenciamentoSpecified() As Boolean
            Get
                Return Me.vencimentoLicenciamentoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Set by the serializer on read when the element is present, so it is the reliable
                ' test for whether the value came back.
                Me.vencimentoLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("vencimentoLicenciamentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set(value As String)
                ' Last element in this class (Order 23), so an incoming vinculacao is the final
                ' child expected inside a veiculoED.
                Me.vinculacaoField = value
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter in this class. The name arrives as a plain string, so a misspelt
        ''' name still raises the event but listeners filtering on the real property name never
        ''' match it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field VB creates behind the
            ' PropertyChanged event. Copying it to a local means a handler removed on another
            ' thread between the test and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, as it is while XmlSerializer fills a
            ' fresh object before anyone can attach, so the setter simply stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls every attached handler with this object as sender. An exception from a
                ' handler escapes the setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.procergs.com/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class distribuicaoExpedienteED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nested session element, written at Order 0 exactly as in veiculoED, and omitted while
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        Private descricaoField As String
        ''' <summary>
        ''' Date fields default to DateTime.MinValue. The paired flag, not the value, decides
        ''' whether dthCancelamento is written.
        ''' </summary>
        Private dthCancelamentoField As Date
        Private dthCancelamentoFieldSpecified As Boolean
        Private dthDevolucaoField As Date
        Private dthDevolucaoFieldSpecified As Boolean
        Private dthDistribuicaoField As Date
        Private dthDistribuicaoFieldSpecified As Boolean
        ''' <summary>
        ''' Fourth Date in the dth group. Each of the four has its own flag, so a record can carry
        ''' any combination of them.
        ''' </summary>
        Private dthRecebimentoDistribuicaoField As Date
        Private dthRecebimentoDistribuicaoFieldSpecified As Boolean
        ''' <summary>
        ''' Nested object whose content follows equipeED's own rules. The property reuses the type
        ''' name equipeED, which VB resolves by context.
        ''' </summary>
        Private equipeEDField As equipeED
        ''' <summary>
        ''' Integer with a presence flag, so 0 can be sent deliberately instead of being dropped.
        ''' </summary>
        Private exibeMsgField As Integer
        Private exibeMsgFieldSpecified As Boolean
        ''' <summary>
        ''' Nested expedienteED element written at Order 8, omitted while Nothing.
        ''' </summary>
        Private expedienteAuxField As expedienteED
        Private indCorrecaoField As String
        Private motivoDevolExpedienteEDField As motivoDevolExpedienteED
        ''' <summary>
        ''' The four nroInt Integer fields from here on each carry their own flag. Any of them can
        ''' be sent or omitted independently.
        ''' </summary>
        Private nroIntDistribuicaoExpField As Integer
        Private nroIntDistribuicaoExpFieldSpecified As Boolean
        Private nroIntEquipeField As Integer
        Private nroIntEquipeFieldSpecified As Boolean
        Private nroIntExpedienteField As Integer
        Private nroIntExpedienteFieldSpecified As Boolean
        Private nroIntFiscalField As Integer
        Private nroIntFiscalFieldSpecified As Boolean
        Private nroIntMotDevolExpedienteField As Integer
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        ''' <summary>
        ''' The final bound is ordered 16 and the initial bound 17, so in the XML the final bound
        ''' precedes the initial one. Nothing here checks that one lies after the other.
        ''' </summary>
        Private periodoDistribuicaoFinalField As Date
        Private periodoDistribuicaoFinalFieldSpecified As Boolean
        Private periodoDistribuicaoInicialField As Date
        Private periodoDistribuicaoInicialFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property descricao() As String
            Get
                ' Description string returned as stored; Nothing means the element was absent or
                ' never set.
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property dthCancelamento() As Date
            Get
                ' Returns the Date with its Kind intact. XmlSerializer writes Utc, Local and
                ' Unspecified values with different offset text, so the Kind a caller assigns
                ' shows up in the XML.
                Return Me.dthCancelamentoField
            End Get
            Set(value As Date)
                ' Storing a date leaves dthCancelamentoSpecified False unless the caller sets it,
                ' and in that case the element is not sent.
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Toggles only whether dthCancelamento is written; the stored Date stays as it was
                ' either way.
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property dthDevolucao() As Date
            Get
                Return Me.dthDevolucaoField
            End Get
            Set(value As Date)
                ' Date stored as given, with no check against the other dth dates.
                Me.dthDevolucaoField = value
                Me.RaisePropertyChanged("dthDevolucao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthDevolucaoSpecified() As Boolean
            Get
                Return Me.dthDevolucaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' True after reading only when a dthDevolucao element was present in the XML.
                Me.dthDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolucaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property dthDistribuicao() As Date
            Get
                Return Me.dthDistribuicaoField
            End Get
            Set(value As Date)
                ' Assigning a date here does not set dthDistribuicaoSpecified; both are needed to
                ' send the value.
                Me.dthDistribuicaoField = value
                Me.RaisePropertyChanged("dthDistribuicao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthDistribuicaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Without this flag set, an unset dthDistribuicao (DateTime.MinValue) is simply
                ' left out rather than written.
                Me.dthDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDistribuicaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property dthRecebimentoDistribuicao() As Date
            Get
                Return Me.dthRecebimentoDistribuicaoField
            End Get
            Set(value As Date)
                ' The longest-named Date in the group follows the same pairing rule: value here,
                ' presence in the flag below.
                Me.dthRecebimentoDistribuicaoField = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthRecebimentoDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoDistribuicaoFieldSpecified
            End Get
            Set(value As Boolean)
                ' Matched to dthRecebimentoDistribuicao by name, so both property names must
                ' change together.
                Me.dthRecebimentoDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set(value As equipeED)
                ' Stores the reference and notifies; changes made later inside the equipeED object
                ' itself do not raise this class's event.
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property exibeMsg() As Integer
            Get
                Return Me.exibeMsgField
            End Get
            Set(value As Integer)
                ' Integer stored unchecked; sending it needs exibeMsgSpecified set to True.
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set(value As Boolean)
                ' Flag for exibeMsg only; leaving it False keeps the element out of the request
                ' even if a value is stored.
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property expedienteAux() As expedienteED
            Get
                Return Me.expedienteAuxField
            End Get
            Set(value As expedienteED)
                ' Reference stored as given; assigning Nothing removes the expedienteAux element
                ' from the next write.
                Me.expedienteAuxField = value
                Me.RaisePropertyChanged("expedienteAux")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property indCorrecao() As String
            Get
                Return Me.indCorrecaoField
            End Get
            Set(value As String)
                ' String element with no presence flag; Nothing omits it and an empty string
                ' writes an empty element.
                Me.indCorrecaoField = value
                Me.RaisePropertyChanged("indCorrecao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property motivoDevolExpedienteED() As motivoDevolExpedienteED
            Get
                Return Me.motivoDevolExpedienteEDField
            End Get
            Set(value As motivoDevolExpedienteED)
                ' Nested element at Order 10; like equipeED, its property shares its type's name.
                Me.motivoDevolExpedienteEDField = value
                Me.RaisePropertyChanged("motivoDevolExpedienteED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property nroIntDistribuicaoExp() As Integer
            Get
                Return Me.nroIntDistribuicaoExpField
            End Get
            Set(value As Integer)
                ' First of four nroInt Integers, each serialized only while its own flag is True.
                Me.nroIntDistribuicaoExpField = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExp")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntDistribuicaoExpSpecified() As Boolean
            Get
                Return Me.nroIntDistribuicaoExpFieldSpecified
            End Get
            Set(value As Boolean)
                ' Set by the serializer when nroIntDistribuicaoExp is read, so it tells a received
                ' 0 from a missing element.
                Me.nroIntDistribuicaoExpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExpSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set(value As Integer)
                ' Stored without checking whether it agrees with the nested equipeED object; the
                ' two are separate elements.
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set(value As Boolean)
                ' Independent of nroIntDistribuicaoExpSpecified and the other flags.
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set(value As Integer)
                ' Integer stored as given; its flag below must be True for the value to appear in
                ' the XML.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                ' Reflects presence of nroIntExpediente on read and controls its output on write.
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set(value As Integer)
                ' Integer stored without range checks, serialized at Order 14.
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set(value As Boolean)
                ' Clearing this keeps nroIntFiscal out of the output while the getter still
                ' returns the stored number.
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set(value As Integer)
                ' Stored separately from the nested motivoDevolExpedienteED object; nothing keeps
                ' the two in agreement.
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                ' Paired by name with nroIntMotDevolExpediente, like every other Specified flag
                ' here.
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
        Public Property periodoDistribuicaoFinal() As Date
            Get
                Return Me.periodoDistribuicaoFinalField
            End Get
            Set(value As Date)
                ' Any Date is accepted, including one earlier than periodoDistribuicaoInicial.
                Me.periodoDistribuicaoFinalField = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinal")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property periodoDistribuicaoFinalSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoFinalFieldSpecified
            End Get
            Set(value As Boolean)
                ' Governs output of the final bound only; the initial bound has its own flag
                ' below.
                Me.periodoDistribuicaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinalSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
        Public Property periodoDistribuicaoInicial() As Date
            Get
                Return Me.periodoDistribuicaoInicialField
            End Get
            Set(value As Date)
                ' Written last in this class (Order 17), after the final bound.
                Me.periodoDistribuicaoInicialField = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicial")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property periodoDistribuicaoInicialSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoInicialFieldSpecified
            End Get
            Set(value As Boolean)
                ' Left False, it keeps periodoDistribuicaoInicial out of the XML even when a date
                ' was assigned.
                Me.periodoDistribuicaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicialSpecified")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as in veiculoED, repeated here because the two classes share no
        ''' base. It is Protected so a derived class can announce its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Taking a local snapshot of the hidden event delegate keeps the test and the call
            ' working on one value, even if handlers change concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the call when no handler is attached, which is the normal state while the
            ' serializer is reading.
            If (Not (propertyChanged) Is Nothing) Then
                ' The event argument carries only the property name, so handlers must read the new
                ' value back through the property itself.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
