' Three XML-serializable data classes for the ExpedienteWS service namespace: a criterion record
' that holds an array of destination-type records, the destination-type record itself, and a
' sub-criterion association record that holds nested objects next to their integer numbers. Each
' property setter stores the value and then raises PropertyChanged, so a bound UI or observer sees
' every assignment, including those made by XmlSerializer while it reads a message. Each
' value-type element has a companion XxxSpecified Boolean. The serializer writes the element only
' when that flag is True, and sets the flag to True when it reads the element. Callers must set
' the value and its flag together.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class criterioFiscalizacaoHabED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Strings and object references have no Specified companion: when this field is Nothing
        ''' the serializer leaves the ajuda element out of the output.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte holds only -128 to 127, so a message carrying a larger number for this element,
        ''' such as 200, makes deserialization fail instead of truncating it.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        ''' <summary>
        ''' Defaults to False, so a newly created object writes no codGddNaturezaInfr element even
        ''' after the value is assigned, until this flag is also set to True.
        ''' </summary>
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767; a value such as 40000 in a message makes deserialization
        ''' fail.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same sessionED type appears in all three classes here. Each instance keeps its own
        ''' reference, and nothing copies it between a parent and its child records.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Stays Nothing until something assigns an array. Reading the property of a fresh object
        ''' therefore returns Nothing, not an empty array, and callers must check before looping.
        ''' </summary>
        Private habTipoDestinoCriterioEDField() As habTipoDestinoCriterioED
        
        Private indHomologacaoCafField As String
        
        Private indRelatorioProcessoFisicoField As String
        
        ''' <summary>
        ''' The Integer defaults to 0, so a 0 read back is ambiguous unless
        ''' nroIntCritFiscHabFieldSpecified is consulted to tell "sent as 0" from "not sent".
        ''' </summary>
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' With its Specified flag this Boolean has three states: absent (flag False), present and
        ''' False, and present and True. A plain Boolean alone could not carry the first one.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the serialized sequence. XmlSerializer requires
        ''' that, once any member uses Order, every serialized member of the class does, so a new
        ''' property must also get a unique Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The field is written before the event is raised, so a PropertyChanged handler
                ' that reads ajuda back sees the new value.
                Me.ajudaField = value
                ' No equality check is made, so assigning the same string again still raises the
                ' event.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                ' Assigning the value does not touch codGddNaturezaInfrFieldSpecified. A caller
                ' who sets only this property will find the element missing from the serialized
                ' output.
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still uses it by name,
        ''' matching the "Specified" suffix to the codGddNaturezaInfr property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                ' The serializer calls this setter with True when it reads a codGddNaturezaInfr
                ' element, so after a read the flag shows whether the element was present in the
                ' message.
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                ' Clearing this flag to False makes the serializer omit codGddTipoAvaliacao on the
                ' next write while keeping the stored Short intact.
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places dadosSessao between codGddTipoAvaliacao and descricao. Omitted elements
        ''' skip their slot without shifting the others.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unqualified form writes descricao as a child element with no namespace prefix, even
        ''' though the type itself is bound to the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' XmlElement on an array writes each item as a sibling habTipoDestinoCriterioED element
        ''' with no wrapping element. IsNullable makes a Nothing item inside the array appear as an
        ''' element marked xsi:nil rather than be dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("habTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property habTipoDestinoCriterioED() As habTipoDestinoCriterioED()
            Get
                Return Me.habTipoDestinoCriterioEDField
            End Get
            Set
                ' Only the array reference is stored. Changing items inside the array later raises
                ' no PropertyChanged; only replacing the whole array does.
                Me.habTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("habTipoDestinoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                ' Stored as free text with no validation of length or allowed values.
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indRelatorioProcessoFisico() As String
            Get
                Return Me.indRelatorioProcessoFisicoField
            End Get
            Set
                Me.indRelatorioProcessoFisicoField = value
                Me.RaisePropertyChanged("indRelatorioProcessoFisico")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 follows indRelatorioProcessoFisico; the related Specified flag carries no Order
        ''' because XmlIgnore keeps it out of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                ' For example, setting nroIntCritFiscHab = 42 with nroIntCritFiscHabSpecified left
                ' False serializes no nroIntCritFiscHab element at all; setting the flag True then
                ' emits 42.
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                ' Raises its own PropertyChanged under the "Specified" name, so an observer can
                ' track the presence flag separately from the value.
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                ' Setting temAvaliacao to False still needs temAvaliacaoSpecified True for the
                ' False to be transmitted; otherwise the receiver sees the element as absent.
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 is the last element of criterioFiscalizacaoHabED, so tpSituacao is written
        ''' after temAvaliacao when both are specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Same SByte limit as codGddNaturezaInfr: only -128 to 127 round-trip through this
                ' property.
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
        ''' Declared to satisfy INotifyPropertyChanged; every property setter of this class funnels
        ''' through RaisePropertyChanged to fire it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so only this class and types derived from it can raise the event. The name
        ''' passed must match the property name exactly for binding code to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work the same on
            ' objects that nobody observes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class habTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' habTipoDestinoCriterioED follows the same pattern as the class above: each value-type
        ''' field is paired with a Specified flag that decides whether its element is written.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a separate sessionED reference from the parent criterion's dadosSessao. Adding
        ''' this record to a parent's array does not fill it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Shares the name nroIntCritFiscHab with the parent class, but the code never copies or
        ''' checks it, so keeping the two consistent is up to the caller.
        ''' </summary>
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 with its flag False; a new record sent without setting the flag carries no
        ''' nroIntTipoDestinoCritHab element.
        ''' </summary>
        Private nroIntTipoDestinoCritHabField As Integer
        
        Private nroIntTipoDestinoCritHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 for each class, because ordering applies only within one
        ''' type's element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                ' The setter raises the event even when the flag is reassigned to its current
                ' value.
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Order 2 puts this number after dadosSessao; its companion flag at the next property must
        ''' be True for it to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 is the last element of habTipoDestinoCriterioED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritHab() As Integer
            Get
                Return Me.nroIntTipoDestinoCritHabField
            End Get
            Set
                ' The value is stored as given; the code performs no range or uniqueness checks.
                Me.nroIntTipoDestinoCritHabField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritHabSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritHabFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, so a handler attached to a parent
        ''' criterion receives nothing when one of its array items changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raiser as in the other two classes; property setters pass their own names as
        ''' literal strings, so renaming a property also means updating its string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Partial Public Class subCritAssocCritED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' subCritAssocCritED holds both nested objects, such as this one, and separate integer
        ''' numbers such as nroIntMotLibCritCrd. Setting one never updates the other.
        ''' </summary>
        Private crdMotivoLiberacaoCriterioEDField As crdMotivoLiberacaoCriterioED
        
        ''' <summary>
        ''' Nothing here is serialized as an omitted element, so a Nothing reference simply produces
        ''' no crdMotivoRetencaoCriterioED element.
        ''' </summary>
        Private crdMotivoRetencaoCriterioEDField As crdMotivoRetencaoCriterioED
        
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        Private dadosSessaoField As sessionED
        
        Private habServicoCriterioEDField As habServicoCriterioED
        
        ''' <summary>
        ''' Each integer number in this class comes with its own Specified flag, eight pairs in all,
        ''' and each flag must be set for its number to be sent.
        ''' </summary>
        Private nroIntCritFiscCredenField As Integer
        
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntMotLibCritCrdField As Integer
        
        Private nroIntMotLibCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetCritCrdField As Integer
        
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntServicoCriterioHabField As Integer
        
        Private nroIntServicoCriterioHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 with its flag False; a record built in code and sent without the flag
        ''' carries no nroIntSubCritAssocCrit element.
        ''' </summary>
        Private nroIntSubCritAssocCritField As Integer
        
        Private nroIntSubCritAssocCritFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        Private nroIntTpProcCritCdvField As Integer
        
        Private nroIntTpProcCritCdvFieldSpecified As Boolean
        
        Private nroIntTpProcCritFptField As Integer
        
        Private nroIntTpProcCritFptFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' subCriterioFiscED and nroIntSubCriterioFisc are stored independently; the code does not
        ''' derive one from the other or check that they agree.
        ''' </summary>
        Private subCriterioFiscEDField As subCriterioFiscED
        
        Private tipoProcessoCriterioCdvEDField As tipoProcessoCriterioCdvED
        
        Private tipoProcessoCriterioEDField As tipoProcessoCriterioED
        
        Private tipoProcessoCriterioFptEDField As tipoProcessoCriterioFptED
        
        ''' <summary>
        ''' The only SByte in this class; values outside -128 to 127 cannot be deserialized into it.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes crdMotivoLiberacaoCriterioED the first child element whenever it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crdMotivoLiberacaoCriterioED() As crdMotivoLiberacaoCriterioED
            Get
                Return Me.crdMotivoLiberacaoCriterioEDField
            End Get
            Set
                Me.crdMotivoLiberacaoCriterioEDField = value
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdMotivoRetencaoCriterioED() As crdMotivoRetencaoCriterioED
            Get
                Return Me.crdMotivoRetencaoCriterioEDField
            End Get
            Set
                Me.crdMotivoRetencaoCriterioEDField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoEDField = value
                ' A replaced nested object raises the event once for this property; changes inside
                ' the nested object raise nothing on this one.
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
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
        Public Property habServicoCriterioED() As habServicoCriterioED
            Get
                Return Me.habServicoCriterioEDField
            End Get
            Set
                Me.habServicoCriterioEDField = value
                Me.RaisePropertyChanged("habServicoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 starts the run of integer numbers, which alternate in XML with no gaps when all
        ''' their flags are set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotLibCritCrd() As Integer
            Get
                Return Me.nroIntMotLibCritCrdField
            End Get
            Set
                ' As with every number here, assigning the value leaves
                ' nroIntMotLibCritCrdSpecified unchanged.
                Me.nroIntMotLibCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLibCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLibCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLibCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
                Me.nroIntMotRetCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotRetCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 comes after the two motive numbers and before nroIntSubCritAssocCrit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntServicoCriterioHab() As Integer
            Get
                Return Me.nroIntServicoCriterioHabField
            End Get
            Set
                Me.nroIntServicoCriterioHabField = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServicoCriterioHabSpecified() As Boolean
            Get
                Return Me.nroIntServicoCriterioHabFieldSpecified
            End Get
            Set
                Me.nroIntServicoCriterioHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHabSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set
                ' A value set here without also setting nroIntSubCritAssocCritSpecified True stays
                ' local: the serializer skips it on output.
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCritAssocCritSpecified() As Boolean
            Get
                Return Me.nroIntSubCritAssocCritFieldSpecified
            End Get
            Set
                Me.nroIntSubCritAssocCritFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        
        ''' <summary>
        ''' The three nroIntTpProcCrit numbers, at Orders 11 to 13, are separate elements; the code
        ''' enforces no rule about how many of them are set at once.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntTpProcCritCdv() As Integer
            Get
                Return Me.nroIntTpProcCritCdvField
            End Get
            Set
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntTpProcCritFpt() As Integer
            Get
                Return Me.nroIntTpProcCritFptField
            End Get
            Set
                ' Stored as given; the code does not compare it with tipoProcessoCriterioFptED.
                Me.nroIntTpProcCritFptField = value
                Me.RaisePropertyChanged("nroIntTpProcCritFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritFptSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritFptFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritFptSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
                ' The third of the three process-type numbers; it has a companion flag like the
                ' others.
                Me.nroIntTpProcCritVeiField = value
                Me.RaisePropertyChanged("nroIntTpProcCritVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritVeiSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritVeiFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14 begins the trailing nested objects, written after all the integer numbers whose
        ''' flags are True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property subCriterioFiscED() As subCriterioFiscED
            Get
                Return Me.subCriterioFiscEDField
            End Get
            Set
                Me.subCriterioFiscEDField = value
                Me.RaisePropertyChanged("subCriterioFiscED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tipoProcessoCriterioCdvED() As tipoProcessoCriterioCdvED
            Get
                Return Me.tipoProcessoCriterioCdvEDField
            End Get
            Set
                Me.tipoProcessoCriterioCdvEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioCdvED")
            End Set
        End Property
        
        ''' <summary>
        ''' No nroInt number in this class is paired by name with tipoProcessoCriterioED; it is
        ''' serialized on its own at Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tipoProcessoCriterioED() As tipoProcessoCriterioED
            Get
                Return Me.tipoProcessoCriterioEDField
            End Get
            Set
                Me.tipoProcessoCriterioEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoProcessoCriterioFptED() As tipoProcessoCriterioFptED
            Get
                Return Me.tipoProcessoCriterioFptEDField
            End Get
            Set
                Me.tipoProcessoCriterioFptEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioFptED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18 is the final element of subCritAssocCritED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
                ' Setting this flag to True with tpSituacao untouched sends the default 0.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other classes, the event fires for every setter, including flag changes made
        ''' by the serializer during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEventArgs carries only the name, so handlers must read the property
            ' again to get the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
