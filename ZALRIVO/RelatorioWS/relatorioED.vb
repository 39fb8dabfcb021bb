' Holds the parameters and results of a set of inspection reports as one object that XmlSerializer
' can turn into XML elements and back, and that data-bound UI can watch for changes. Scalar filter
' values such as year, quarter flags, closing-date range, region number and report type each sit
' beside a Boolean that says whether the value is present in the XML. The result sections are
' arrays of row types, one array per report kind, and are written as repeated child elements.
' Every property setter stores its value and then calls RaisePropertyChanged, so the
' PropertyChanged event fires on each assignment.
Option Strict On
Option Explicit On


Namespace RelatorioWS
    
    ''' <summary>
    ''' The class attributes make the type serializable and place its XML type in a fixed namespace;
    ''' the child elements themselves are written unqualified by the property attributes below.
    ''' Because each setter raises PropertyChanged, a handler attached to one instance hears about
    ''' every property written through the public API, including writes done by XmlSerializer while
    ''' it reads an XML document into the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.example/")>  _
    Public Class relatorioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value types cannot be Nothing, so each optional scalar is paired with a Boolean flag. A
        ''' year of 0 is indistinguishable from "no year" unless the flag is checked.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' XmlSerializer recognizes the name pattern of the anoSpecified property: when writing,
        ''' the ano element is emitted only if the flag is True; when reading, the flag is set to
        ''' True if the element was present.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127. With Option Strict On, assigning an Integer needs an explicit
        ''' conversion; for example, CSByte(200) throws OverflowException instead of storing a
        ''' wrapped value. The four quarter fields share this range and each has its own presence
        ''' flag.
        ''' </summary>
        Private credenciadoTrimestre1Field As SByte
        
        Private credenciadoTrimestre1FieldSpecified As Boolean
        
        Private credenciadoTrimestre2Field As SByte
        
        Private credenciadoTrimestre2FieldSpecified As Boolean
        
        Private credenciadoTrimestre3Field As SByte
        
        Private credenciadoTrimestre3FieldSpecified As Boolean
        
        Private credenciadoTrimestre4Field As SByte
        
        Private credenciadoTrimestre4FieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one and the Strings below have no Specified
        ''' companion: a Nothing value is simply left out of the XML when serializing, and stays
        ''' Nothing after reading if the element is absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoCriterioField As String
        
        Private descricaoItemFiscalizadoField As String
        
        ''' <summary>
        ''' Until assigned, this holds the default Date value; callers reading a response should
        ''' check dtEncerramentoFinalSpecified before treating the date as a real bound.
        ''' </summary>
        Private dtEncerramentoFinalField As Date
        
        Private dtEncerramentoFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with dtEncerramentoFinal as a range; nothing here checks that the initial date is
        ''' not after the final one.
        ''' </summary>
        Private dtEncerramentoInicialField As Date
        
        Private dtEncerramentoInicialFieldSpecified As Boolean
        
        Private nomeGrupoFiscalizadoField As String
        
        ''' <summary>
        ''' A region number of 0 is only meaningful as a filter when nroIntRegionalFieldSpecified is
        ''' True.
        ''' </summary>
        Private nroIntRegionalField As Integer
        
        Private nroIntRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' The report arrays start as Nothing, which serializes to no elements at all; an array of
        ''' length zero also produces no elements, so after a round trip both cases read back as
        ''' Nothing rather than an empty array.
        ''' </summary>
        Private relatorioEquipePorRegionalEDField() As relatorioEquipePorRegionalED
        
        Private relatorioFiscalizacaoPorCredenciadoEDField() As relatorioFiscalizacaoPorCredenciadoED
        
        Private relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDField() As relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED
        
        Private relatorioFiscalizacaoPorCredenciadoPorTrimestreEDField() As relatorioFiscalizacaoPorCredenciadoPorTrimestreED
        
        Private relatorioFiscalizacaoPorRegionalEDField() As relatorioFiscalizacaoPorRegionalED
        
        Private relatorioFiscalizacaoTotalPorTrimestreEDField() As relatorioFiscalizacaoTotalPorTrimestreED
        
        Private relatorioFiscalizacaoTotalPorTrimestreRegiaoEDField() As relatorioFiscalizacaoTotalPorTrimestreRegiaoED
        
        Private relatorioPorItemCriterioEDField() As relatorioPorItemCriterioED
        
        Private relatorioProcFisicosExaminadosEDField() As relatorioProcFisicosExaminadosED
        
        Private relatorioProcFisicosNaoLocalizadosEDField() As relatorioProcFisicosNaoLocalizadosED
        
        ''' <summary>
        ''' The field and XML element names omit the ED suffix used by its element type, unlike the
        ''' other report arrays.
        ''' </summary>
        Private relatorioResumoGeralField() As relatorioResumoGeralED
        
        ''' <summary>
        ''' tipo uses the same SByte range as the quarter fields, -128 to 127, while tipoCredenciado
        ''' and tipoFiscalizacao below use Short, -32768 to 32767.
        ''' </summary>
        Private tipoField As SByte
        
        Private tipoFieldSpecified As Boolean
        
        Private tipoCredenciadoField As Short
        
        Private tipoCredenciadoFieldSpecified As Boolean
        
        Private tipoFiscalizacaoField As Short
        
        Private tipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element position in the XML sequence: ano is written first and
        ''' tipoFiscalizacao last, at position 25. XmlSerializer requires that, once any member sets
        ''' Order, all serialized members of the type set it, so a newly added property must also be
        ''' given an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                ' The event is raised after the field is updated, so handlers reading the property
                ' see the new value. There is no equality check, so assigning the same value again
                ' still raises the event.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether the ano element
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' Setting ano does not set this flag. A caller that assigns ano and forgets
                ' anoSpecified = True sends XML with no ano element at all.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 through 4 place the quarter values directly after ano and in quarter order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property credenciadoTrimestre1() As SByte
            Get
                Return Me.credenciadoTrimestre1Field
            End Get
            Set
                Me.credenciadoTrimestre1Field = value
                Me.RaisePropertyChanged("credenciadoTrimestre1")
            End Set
        End Property
        
        ''' <summary>
        ''' Same presence rule as anoSpecified: the credenciadoTrimestre1 element is written only
        ''' while this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property credenciadoTrimestre1Specified() As Boolean
            Get
                Return Me.credenciadoTrimestre1FieldSpecified
            End Get
            Set
                Me.credenciadoTrimestre1FieldSpecified = value
                Me.RaisePropertyChanged("credenciadoTrimestre1Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property credenciadoTrimestre2() As SByte
            Get
                Return Me.credenciadoTrimestre2Field
            End Get
            Set
                Me.credenciadoTrimestre2Field = value
                Me.RaisePropertyChanged("credenciadoTrimestre2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property credenciadoTrimestre2Specified() As Boolean
            Get
                Return Me.credenciadoTrimestre2FieldSpecified
            End Get
            Set
                Me.credenciadoTrimestre2FieldSpecified = value
                Me.RaisePropertyChanged("credenciadoTrimestre2Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property credenciadoTrimestre3() As SByte
            Get
                Return Me.credenciadoTrimestre3Field
            End Get
            Set
                Me.credenciadoTrimestre3Field = value
                Me.RaisePropertyChanged("credenciadoTrimestre3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property credenciadoTrimestre3Specified() As Boolean
            Get
                Return Me.credenciadoTrimestre3FieldSpecified
            End Get
            Set
                Me.credenciadoTrimestre3FieldSpecified = value
                Me.RaisePropertyChanged("credenciadoTrimestre3Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property credenciadoTrimestre4() As SByte
            Get
                Return Me.credenciadoTrimestre4Field
            End Get
            Set
                Me.credenciadoTrimestre4Field = value
                Me.RaisePropertyChanged("credenciadoTrimestre4")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property credenciadoTrimestre4Specified() As Boolean
            Get
                Return Me.credenciadoTrimestre4FieldSpecified
            End Get
            Set
                Me.credenciadoTrimestre4FieldSpecified = value
                Me.RaisePropertyChanged("credenciadoTrimestre4Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao is serialized as a nested element using the sessionED type's own mapping;
        ''' assigning Nothing drops the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' A Nothing string is omitted from the output, while an empty string is written as an
        ''' empty element, so the two read back differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricaoItemFiscalizado() As String
            Get
                Return Me.descricaoItemFiscalizadoField
            End Get
            Set
                Me.descricaoItemFiscalizadoField = value
                Me.RaisePropertyChanged("descricaoItemFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is written only when dtEncerramentoFinalSpecified is True. For example,
        ''' setting this property to a real closing date but leaving the flag False produces XML
        ''' with no dtEncerramentoFinal element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dtEncerramentoFinal() As Date
            Get
                Return Me.dtEncerramentoFinalField
            End Get
            Set
                Me.dtEncerramentoFinalField = value
                Me.RaisePropertyChanged("dtEncerramentoFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEncerramentoFinalSpecified() As Boolean
            Get
                Return Me.dtEncerramentoFinalFieldSpecified
            End Get
            Set
                Me.dtEncerramentoFinalFieldSpecified = value
                Me.RaisePropertyChanged("dtEncerramentoFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 places this after the final date in the XML, the reverse of the usual
        ''' start-then-end order; readers must rely on element names, not positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dtEncerramentoInicial() As Date
            Get
                Return Me.dtEncerramentoInicialField
            End Get
            Set
                Me.dtEncerramentoInicialField = value
                Me.RaisePropertyChanged("dtEncerramentoInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEncerramentoInicialSpecified() As Boolean
            Get
                Return Me.dtEncerramentoInicialFieldSpecified
            End Get
            Set
                Me.dtEncerramentoInicialFieldSpecified = value
                Me.RaisePropertyChanged("dtEncerramentoInicialSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 places the region number after nomeGrupoFiscalizado; the pair nroIntRegional
        ''' and nroIntRegionalSpecified follows the same rule as ano.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntRegional() As Integer
            Get
                Return Me.nroIntRegionalField
            End Get
            Set
                Me.nroIntRegionalField = value
                Me.RaisePropertyChanged("nroIntRegional")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Without an XmlArray attribute each item becomes a sibling relatorioEquipePorRegionalED
        ''' element directly inside the parent, with no wrapper element. IsNullable True means a
        ''' Nothing entry inside the array is written as an element marked xsi:nil instead of being
        ''' skipped, so the array length survives the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("relatorioEquipePorRegionalED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property relatorioEquipePorRegionalED() As relatorioEquipePorRegionalED()
            Get
                Return Me.relatorioEquipePorRegionalEDField
            End Get
            Set
                Me.relatorioEquipePorRegionalEDField = value
                Me.RaisePropertyChanged("relatorioEquipePorRegionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same repeated-element and nil-entry rules as relatorioEquipePorRegionalED;
        ''' items keep their array order in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoPorCredenciadoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property relatorioFiscalizacaoPorCredenciadoED() As relatorioFiscalizacaoPorCredenciadoED()
            Get
                Return Me.relatorioFiscalizacaoPorCredenciadoEDField
            End Get
            Set
                Me.relatorioFiscalizacaoPorCredenciadoEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoPorCredenciadoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED() As relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED()
            Get
                Return Me.relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDField
            End Get
            Set
                Me.relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoPorCredenciadoPorTrimestreED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=15)>  _
        Public Property relatorioFiscalizacaoPorCredenciadoPorTrimestreED() As relatorioFiscalizacaoPorCredenciadoPorTrimestreED()
            Get
                Return Me.relatorioFiscalizacaoPorCredenciadoPorTrimestreEDField
            End Get
            Set
                Me.relatorioFiscalizacaoPorCredenciadoPorTrimestreEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoPorCredenciadoPorTrimestreED")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new array raises PropertyChanged, but changing an item inside the existing
        ''' array does not, since the setter is not called.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoPorRegionalED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property relatorioFiscalizacaoPorRegionalED() As relatorioFiscalizacaoPorRegionalED()
            Get
                Return Me.relatorioFiscalizacaoPorRegionalEDField
            End Get
            Set
                Me.relatorioFiscalizacaoPorRegionalEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoPorRegionalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoTotalPorTrimestreED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property relatorioFiscalizacaoTotalPorTrimestreED() As relatorioFiscalizacaoTotalPorTrimestreED()
            Get
                Return Me.relatorioFiscalizacaoTotalPorTrimestreEDField
            End Get
            Set
                Me.relatorioFiscalizacaoTotalPorTrimestreEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoTotalPorTrimestreED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioFiscalizacaoTotalPorTrimestreRegiaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property relatorioFiscalizacaoTotalPorTrimestreRegiaoED() As relatorioFiscalizacaoTotalPorTrimestreRegiaoED()
            Get
                Return Me.relatorioFiscalizacaoTotalPorTrimestreRegiaoEDField
            End Get
            Set
                Me.relatorioFiscalizacaoTotalPorTrimestreRegiaoEDField = value
                Me.RaisePropertyChanged("relatorioFiscalizacaoTotalPorTrimestreRegiaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioPorItemCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=19)>  _
        Public Property relatorioPorItemCriterioED() As relatorioPorItemCriterioED()
            Get
                Return Me.relatorioPorItemCriterioEDField
            End Get
            Set
                Me.relatorioPorItemCriterioEDField = value
                Me.RaisePropertyChanged("relatorioPorItemCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioProcFisicosExaminadosED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=20)>  _
        Public Property relatorioProcFisicosExaminadosED() As relatorioProcFisicosExaminadosED()
            Get
                Return Me.relatorioProcFisicosExaminadosEDField
            End Get
            Set
                Me.relatorioProcFisicosExaminadosEDField = value
                Me.RaisePropertyChanged("relatorioProcFisicosExaminadosED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relatorioProcFisicosNaoLocalizadosED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=21)>  _
        Public Property relatorioProcFisicosNaoLocalizadosED() As relatorioProcFisicosNaoLocalizadosED()
            Get
                Return Me.relatorioProcFisicosNaoLocalizadosEDField
            End Get
            Set
                Me.relatorioProcFisicosNaoLocalizadosEDField = value
                Me.RaisePropertyChanged("relatorioProcFisicosNaoLocalizadosED")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name passed here is relatorioResumoGeral, so XML using the name
        ''' relatorioResumoGeralED would not be bound to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("relatorioResumoGeral", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=22)>  _
        Public Property relatorioResumoGeral() As relatorioResumoGeralED()
            Get
                Return Me.relatorioResumoGeralField
            End Get
            Set
                Me.relatorioResumoGeralField = value
                Me.RaisePropertyChanged("relatorioResumoGeral")
            End Set
        End Property
        
        ''' <summary>
        ''' tipo is written at position 23, after all report arrays, and only while tipoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property tipo() As SByte
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                Me.tipoFieldSpecified = value
                Me.RaisePropertyChanged("tipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767; as with the SByte properties, explicit conversions from
        ''' wider types throw OverflowException when the value falls outside that range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoCredenciado() As Short
            Get
                Return Me.tipoCredenciadoField
            End Get
            Set
                Me.tipoCredenciadoField = value
                Me.RaisePropertyChanged("tipoCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoCredenciadoSpecified() As Boolean
            Get
                Return Me.tipoCredenciadoFieldSpecified
            End Get
            Set
                Me.tipoCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("tipoCredenciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last serialized element; a new property appended after it needs Order 26 or higher
        ''' to keep the sequence unambiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoFiscalizacao() As Short
            Get
                Return Me.tipoFiscalizacaoField
            End Get
            Set
                Me.tipoFiscalizacaoField = value
                Me.RaisePropertyChanged("tipoFiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoFiscalizacaoSpecified() As Boolean
            Get
                Return Me.tipoFiscalizacaoFieldSpecified
            End Get
            Set
                Me.tipoFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoFiscalizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared through INotifyPropertyChanged so binding frameworks can subscribe; the event
        ''' carries only the property name, not the old or new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own added properties using the
        ''' same path as the setters here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so the setters work
            ' without subscribers; a new PropertyChangedEventArgs is allocated on every call, and
            ' any exception thrown by a handler propagates out of the setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
