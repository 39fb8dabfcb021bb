' Two data classes, subCriterioFiscED and tipoProcessoCriterioCdvED, carry the fields of XML
' messages through XmlSerializer and tell bound listeners whenever a property is set. Each public
' property wraps one private field. Its XmlElement Order fixes where the element sits in the
' serialized XML, and its setter stores the value and then calls RaisePropertyChanged with the
' property's own name. Each Integer, Boolean and SByte property is paired with an XmlIgnore
' Boolean ...Specified property; XmlSerializer reads that flag to decide whether to write the
' element, and sets it to True when it reads the element back. The two classes share no state, and
' each has its own PropertyChanged event.
Option Strict On
Option Explicit On


Namespace ExpedienteWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class subCriterioFiscED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields like this one have no Specified partner; when the field is
        ''' Nothing, XmlSerializer leaves its element out of the output.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Zero is both the default and a possible real value here, so only
        ''' nroIntCriterioFieldSpecified tells a sent 0 apart from an absent element.
        ''' </summary>
        Private nroIntCriterioField As Integer
        
        ''' <summary>
        ''' Starts as False, so a new instance omits nroIntCriterio from the XML until a caller sets
        ''' nroIntCriterioSpecified to True; assigning nroIntCriterio alone leaves this flag
        ''' untouched.
        ''' </summary>
        Private nroIntCriterioFieldSpecified As Boolean
        
        Private nroIntCriterioFixoField As Integer
        
        Private nroIntCriterioFixoFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean defaults to False, so possuiAssociacaoFieldSpecified is what separates an
        ''' explicit False from an element that was never present.
        ''' </summary>
        Private possuiAssociacaoField As Boolean
        
        Private possuiAssociacaoFieldSpecified As Boolean
        
        Private possuiAssociacaoAtivaField As Boolean
        
        Private possuiAssociacaoAtivaFieldSpecified As Boolean
        
        Private possuiAvaliacaoField As Boolean
        
        Private possuiAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits tipoAssociacao to -128 through 127; XmlSerializer maps it to xs:byte, so
        ''' incoming text outside that range makes deserialization fail.
        ''' </summary>
        Private tipoAssociacaoField As SByte
        
        Private tipoAssociacaoFieldSpecified As Boolean
        
        Private tipoProcessoField As Integer
        
        Private tipoProcessoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 to 10 fix this class's element sequence when it is written. Once any member
        ''' uses Order, XmlSerializer requires it on every serialized member, so an added property
        ''' needs its own number. Unqualified writes the element name without the type's XML
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the event fires so that handlers reading
                ' dadosSessao see the new value; the event fires on every assignment, even when
                ' the value is unchanged.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCriterio() As Integer
            Get
                Return Me.nroIntCriterioField
            End Get
            Set
                Me.nroIntCriterioField = value
                Me.RaisePropertyChanged("nroIntCriterio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it through the
        ''' Specified naming pattern, writes nroIntCriterio only while it is True, and sets it to
        ''' True when it reads that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFieldSpecified
            End Get
            Set
                ' Changing only the flag also raises PropertyChanged, under the name
                ' nroIntCriterioSpecified rather than nroIntCriterio, so listeners for the value
                ' do not see flag changes by that name.
                Me.nroIntCriterioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 puts nroIntCriterioFixo right after nroIntCriterio (2) and before
        ''' nroIntSubCriterioFisc (4) in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCriterioFixo() As Integer
            Get
                Return Me.nroIntCriterioFixoField
            End Get
            Set
                Me.nroIntCriterioFixoField = value
                Me.RaisePropertyChanged("nroIntCriterioFixo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioFixoSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFixoFieldSpecified
            End Get
            Set
                Me.nroIntCriterioFixoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioFixoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntSubCriterioFisc() As Integer
            Get
                Return Me.nroIntSubCriterioFiscField
            End Get
            Set
                Me.nroIntSubCriterioFiscField = value
                Me.RaisePropertyChanged("nroIntSubCriterioFisc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCriterioFiscSpecified() As Boolean
            Get
                Return Me.nroIntSubCriterioFiscFieldSpecified
            End Get
            Set
                Me.nroIntSubCriterioFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property possuiAssociacao() As Boolean
            Get
                Return Me.possuiAssociacaoField
            End Get
            Set
                ' As with every setter here, the Specified flag is not set; for possuiAssociacao =
                ' True to be sent, possuiAssociacaoSpecified must also be True.
                Me.possuiAssociacaoField = value
                Me.RaisePropertyChanged("possuiAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property possuiAssociacaoAtiva() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaField
            End Get
            Set
                Me.possuiAssociacaoAtivaField = value
                Me.RaisePropertyChanged("possuiAssociacaoAtiva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAssociacaoAtivaSpecified() As Boolean
            Get
                Return Me.possuiAssociacaoAtivaFieldSpecified
            End Get
            Set
                Me.possuiAssociacaoAtivaFieldSpecified = value
                Me.RaisePropertyChanged("possuiAssociacaoAtivaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' When possuiAvaliacaoSpecified is False, XmlSerializer skips this element whatever the
        ''' field holds, True or False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property possuiAvaliacao() As Boolean
            Get
                Return Me.possuiAvaliacaoField
            End Get
            Set
                Me.possuiAvaliacaoField = value
                Me.RaisePropertyChanged("possuiAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiAvaliacaoSpecified() As Boolean
            Get
                Return Me.possuiAvaliacaoFieldSpecified
            End Get
            Set
                Me.possuiAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoAssociacao() As SByte
            Get
                Return Me.tipoAssociacaoField
            End Get
            Set
                Me.tipoAssociacaoField = value
                Me.RaisePropertyChanged("tipoAssociacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoAssociacaoSpecified() As Boolean
            Get
                Return Me.tipoAssociacaoFieldSpecified
            End Get
            Set
                Me.tipoAssociacaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoAssociacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoProcesso is a plain Integer element here, while tipoProcessoCriterioCdvED holds both
        ''' a tipoProcessoED object and an Integer; the two classes are not linked by any code
        ''' shown.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoProcesso() As Integer
            Get
                Return Me.tipoProcessoField
            End Get
            Set
                Me.tipoProcessoField = value
                Me.RaisePropertyChanged("tipoProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoSpecified() As Boolean
            Get
                Return Me.tipoProcessoFieldSpecified
            End Get
            Set
                Me.tipoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is SByte in both classes, with the same -128 to 127 range and its own
        ''' Specified flag.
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
        ''' Handlers get this instance as sender and the name passed to RaisePropertyChanged; the
        ''' event itself never appears in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and classes derived from it can raise the event;
        ''' propertyName is passed through exactly as given, and listeners match on that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' before it; handlers run synchronously on the thread that called the setter, before
            ' the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class tipoProcessoCriterioCdvED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Element orders in this class are numbered separately from subCriterioFiscED, starting
        ''' again at 0 with ajuda.
        ''' </summary>
        Private ajudaField As String
        
        Private controlePropriedadesField As controlePropriedades
        
        Private criterioFiscCdvEDField As criterioFiscCdvED
        
        ''' <summary>
        ''' Both classes have a dadosSessao property with its own field; assigning one instance's
        ''' value does not change the other's.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscCdvField As Integer
        
        ''' <summary>
        ''' Starts as False, so nroIntCritFiscCdv is not sent until a caller sets
        ''' nroIntCritFiscCdvSpecified to True.
        ''' </summary>
        Private nroIntCritFiscCdvFieldSpecified As Boolean
        
        Private nroIntTpProcCritCdvField As Integer
        
        Private nroIntTpProcCritCdvFieldSpecified As Boolean
        
        Private tipoProcessoEDField As tipoProcessoED
        
        ''' <summary>
        ''' tipoProcessoKvin83d is stored apart from tipoProcessoEDField; no code here keeps the
        ''' Integer and the object consistent with each other.
        ''' </summary>
        Private tipoProcessoKvin83dField As Integer
        
        Private tipoProcessoKvin83dFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed properties such as ajuda are written when not Nothing and skipped when
        ''' Nothing, with no Specified flag involved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' criterioFiscCdvED at Order 2 is a nested element whose contents are written by
        ''' XmlSerializer using that type's own mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioFiscCdvED() As criterioFiscCdvED
            Get
                Return Me.criterioFiscCdvEDField
            End Get
            Set
                Me.criterioFiscCdvEDField = value
                Me.RaisePropertyChanged("criterioFiscCdvED")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntCritFiscCdv() As Integer
            Get
                Return Me.nroIntCritFiscCdvField
            End Get
            Set
                Me.nroIntCritFiscCdvField = value
                Me.RaisePropertyChanged("nroIntCritFiscCdv")
            End Set
        End Property
        
        ''' <summary>
        ''' A message that carries nroIntCritFiscCdv sets this to True during deserialization, so
        ''' callers can check it before treating a 0 in nroIntCritFiscCdv as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCdvSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCdvFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCdvSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTpProcCritCdv() As Integer
            Get
                Return Me.nroIntTpProcCritCdvField
            End Get
            Set
                ' Assigning nroIntTpProcCritCdv raises one event for this name only;
                ' nroIntTpProcCritCdvSpecified keeps its previous value and raises nothing.
                Me.nroIntTpProcCritCdvField = value
                Me.RaisePropertyChanged("nroIntTpProcCritCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritCdvSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritCdvFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritCdvSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tipoProcessoED() As tipoProcessoED
            Get
                Return Me.tipoProcessoEDField
            End Get
            Set
                Me.tipoProcessoEDField = value
                Me.RaisePropertyChanged("tipoProcessoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 places this element after tipoProcessoED (6) and before tpSituacao (8) in the
        ''' written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoKvin83d() As Integer
            Get
                Return Me.tipoProcessoKvin83dField
            End Get
            Set
                Me.tipoProcessoKvin83dField = value
                Me.RaisePropertyChanged("tipoProcessoKvin83d")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting tipoProcessoKvin83d without this flag sends nothing: with tipoProcessoKvin83d =
        ''' 5 and the flag left False, the element is left out of the XML entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoKvin83dSpecified() As Boolean
            Get
                Return Me.tipoProcessoKvin83dFieldSpecified
            End Get
            Set
                Me.tipoProcessoKvin83dFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoKvin83dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other tpSituacao, this SByte accepts -128 through 127, and the element is
        ''' written only when tpSituacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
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
        ''' Separate from the event in subCriterioFiscED; a handler attached to one class is not
        ''' called for changes in the other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name, not the old or new value; handlers
            ' read the current value back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
