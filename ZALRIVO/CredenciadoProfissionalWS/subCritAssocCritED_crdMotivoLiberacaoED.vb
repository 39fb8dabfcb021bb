' Three data classes hold values that XmlSerializer writes to and reads from XML, with each child
' element's position set by its Order number and written unqualified inside the type's XML
' namespace. subCritAssocCritED points to a crdMotivoLiberacaoCriterioED, which points to a
' crdMotivoLiberacaoED, and crdMotivoLiberacaoED holds an array of crdMotivoLiberacaoCriterioED,
' so an object graph can loop back on itself. XmlSerializer throws rather than recursing when an
' instance is reached again along one path. Each value-typed element has a Boolean companion
' ending in Specified, which the serializer reads to decide whether to write the element and sets
' when it reads one. Each setter stores its value and then raises PropertyChanged through its
' class's RaisePropertyChanged helper, so listeners hear of every assignment, including changes to
' the Specified flags.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class subCritAssocCritED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed element fields have no Specified companion. When one is Nothing the
        ''' serializer omits its element, and on reading, a missing element leaves the field
        ''' Nothing.
        ''' </summary>
        Private crdMotivoLiberacaoCriterioEDField As crdMotivoLiberacaoCriterioED
        
        Private crdMotivoRetencaoCriterioEDField As crdMotivoRetencaoCriterioED
        
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        Private dadosSessaoField As sessionED
        
        Private habServicoCriterioEDField As habServicoCriterioED
        
        ''' <summary>
        ''' Integer elements cannot be Nothing, so each one is paired with a Specified flag. While
        ''' the flag is False the element is left out even if the number is nonzero. For example,
        ''' nroIntCritFiscCreden = 42 with nroIntCritFiscCredenSpecified = False writes nothing for
        ''' it.
        ''' </summary>
        Private nroIntCritFiscCredenField As Integer
        
        ''' <summary>
        ''' The serializer sets this to True when the matching element is present in incoming XML.
        ''' After a read, False means the element was absent, not that its value was 0.
        ''' </summary>
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntMotLibCritCrdField As Integer
        
        Private nroIntMotLibCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetCritCrdField As Integer
        
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntServicoCriterioHabField As Integer
        
        Private nroIntServicoCriterioHabFieldSpecified As Boolean
        
        Private nroIntSubCritAssocCritField As Integer
        
        Private nroIntSubCritAssocCritFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        Private nroIntTpProcCritFptField As Integer
        
        Private nroIntTpProcCritFptFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        Private subCriterioFiscEDField As subCriterioFiscED
        
        Private tipoProcessoCriterioEDField As tipoProcessoCriterioED
        
        Private tipoProcessoCriterioFptEDField As tipoProcessoCriterioFptED
        
        ''' <summary>
        ''' Held as SByte, so only -128 to 127 fit. In code compiled with Option Strict Off, as this
        ''' file is, assigning an Integer such as 200 compiles but throws OverflowException at run
        ''' time during the implicit narrowing.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crdMotivoLiberacaoCriterioED() As crdMotivoLiberacaoCriterioED
            Get
                Return Me.crdMotivoLiberacaoCriterioEDField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.crdMotivoLiberacaoCriterioEDField = value
                ' The setter does not compare the new value with the old one. Assigning the same
                ' reference again still raises PropertyChanged, so listeners must tolerate
                ' repeated notifications.
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterioED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                ' Every serialized member of this class carries an Order, as XmlSerializer
                ' requires once any member of a type uses one. A new element needs its own
                ' distinct Order, and existing numbers shift if it goes in between.
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' dadosSessao exists separately on all three classes. Setting it here does not
                ' pass it down to the nested crdMotivoLiberacaoCriterioED or its
                ' crdMotivoLiberacaoED.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                ' The getter returns the stored number even when the Specified flag is False. A
                ' read cannot tell an unset 0 from a received 0 without checking that flag.
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                ' Assigning a number leaves nroIntCritFiscCredenSpecified untouched. A value set
                ' here alone stays out of the serialized XML until the flag is also set True.
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                ' Toggling the flag raises its own notification under the Specified name. A caller
                ' that sets both the number and the flag therefore produces two PropertyChanged
                ' events, one for each property name.
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotLibCritCrd() As Integer
            Get
                Return Me.nroIntMotLibCritCrdField
            End Get
            Set
                ' nroIntMotLibCritCrd also exists on crdMotivoLiberacaoCriterioED. The two are
                ' independent fields, and nothing here keeps this one in step with the copy on the
                ' object held in crdMotivoLiberacaoCriterioED.
                Me.nroIntMotLibCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntSubCriterioFisc() As Integer
            Get
                ' Like the other numbers in this class, this one reads as 0 on an instance that
                ' was never assigned, or one read from XML that lacked this element.
                Return Me.nroIntSubCriterioFiscField
            End Get
            Set
                Me.nroIntSubCriterioFiscField = value
                Me.RaisePropertyChanged("nroIntSubCriterioFisc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntTpProcCritFpt() As Integer
            Get
                Return Me.nroIntTpProcCritFptField
            End Get
            Set
                Me.nroIntTpProcCritFptField = value
                Me.RaisePropertyChanged("nroIntTpProcCritFpt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                ' The setter applies no range or lookup check; any Integer is stored and, when its
                ' flag is True, written as is.
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
                Me.nroIntTpProcCritVeiField = value
                Me.RaisePropertyChanged("nroIntTpProcCritVei")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property subCriterioFiscED() As subCriterioFiscED
            Get
                ' Object-typed getters return the stored reference itself. Edits made through it
                ' to the nested object are not reported by this object's PropertyChanged, which
                ' fires only when the reference is replaced.
                Return Me.subCriterioFiscEDField
            End Get
            Set
                Me.subCriterioFiscEDField = value
                Me.RaisePropertyChanged("subCriterioFiscED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoProcessoCriterioED() As tipoProcessoCriterioED
            Get
                Return Me.tipoProcessoCriterioEDField
            End Get
            Set
                Me.tipoProcessoCriterioEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tipoProcessoCriterioFptED() As tipoProcessoCriterioFptED
            Get
                Return Me.tipoProcessoCriterioFptEDField
            End Get
            Set
                Me.tipoProcessoCriterioFptEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioFptED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' A negative value such as -1 is stored and serialized unchanged. The setter
                ' checks nothing beyond what the SByte type itself allows.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly. Handlers attached through the
        ''' INotifyPropertyChanged interface land on this same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so setters here and code in derived classes can raise notifications by name.
        ''' The name is passed through unchecked, so listeners receive exactly the string given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the call is skipped, so a setter then
            ' costs only the field write.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread in subscription order. An
                ' exception thrown by one propagates out of the property setter after the field
                ' has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Partial Public Class crdMotivoLiberacaoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ajuda is a plain string with no Specified flag. Nothing leaves the element out, while
        ''' any assigned string is written.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Declared as criterioFiscalizacaoCrdED, a different type from the
        ''' criterioFiscalizacaoCredenciadoED used by subCritAssocCritED for its criterion
        ''' reference.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' This points to a crdMotivoLiberacaoED, whose crdMotivoLiberacaoCriterios array in turn
        ''' holds objects of this class. If this instance also appears in that array, XmlSerializer
        ''' detects the loop and throws InvalidOperationException instead of writing it.
        ''' </summary>
        Private crdMotivoLiberacaoField As crdMotivoLiberacaoED
        
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntMotLibCritCrdField As Integer
        
        Private nroIntMotLibCritCrdFieldSpecified As Boolean
        
        Private nroIntMotLiberacaoCrdField As Integer
        
        Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property crdMotivoLiberacao() As crdMotivoLiberacaoED
            Get
                Return Me.crdMotivoLiberacaoField
            End Get
            Set
                Me.crdMotivoLiberacaoField = value
                Me.RaisePropertyChanged("crdMotivoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotLibCritCrd() As Integer
            Get
                Return Me.nroIntMotLibCritCrdField
            End Get
            Set
                Me.nroIntMotLibCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotLiberacaoCrd() As Integer
            Get
                ' nroIntMotLiberacaoCrd is also carried by crdMotivoLiberacaoED. This copy and the
                ' one inside crdMotivoLiberacao are separate and can disagree, since neither
                ' setter updates the other.
                Return Me.nroIntMotLiberacaoCrdField
            End Get
            Set
                Me.nroIntMotLiberacaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLiberacaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLiberacaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Same SByte range and Specified rule as tpSituacao on subCritAssocCritED, but
                ' stored and notified independently of it.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This helper raises only this object's PropertyChanged, never the event of a
            ' subCritAssocCritED that holds this object.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class crdMotivoLiberacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This ajuda is separate from the ajuda on crdMotivoLiberacaoCriterioED. Neither class
        ''' copies it into the other when one is nested inside the other.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' A Short field, so values run from -32768 to 32767. Its element is written only while
        ''' codGddMotLiberacaoSpecified is True.
        ''' </summary>
        Private codGddMotLiberacaoField As Short
        
        Private codGddMotLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry becomes its own repeated codMotivoLiberacaoList element with no wrapper
        ''' element. Because IsNullable is True, a Nothing entry is written as an xsi:nil element
        ''' rather than dropped, which keeps positions. For example, {5, Nothing, 7} writes three
        ''' elements with the middle one nil.
        ''' </summary>
        Private codMotivoLiberacaoListField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' When the whole array is Nothing, no elements are written for it at all. This differs
        ''' from a single entry being Nothing, which IsNullable writes as a nil element.
        ''' </summary>
        Private crdMotivoLiberacaoCriteriosField() As crdMotivoLiberacaoCriterioED
        
        Private crdProcessosField() As crdProcessoED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private exibeMsgField As Boolean
        
        Private exibeMsgFieldSpecified As Boolean
        
        Private nroIntMotLiberacaoCrdField As Integer
        
        Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
        
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotLiberacao() As Short
            Get
                Return Me.codGddMotLiberacaoField
            End Get
            Set
                Me.codGddMotLiberacaoField = value
                Me.RaisePropertyChanged("codGddMotLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotLiberacaoSpecified() As Boolean
            Get
                Return Me.codGddMotLiberacaoFieldSpecified
            End Get
            Set
                Me.codGddMotLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("codMotivoLiberacaoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property codMotivoLiberacaoList() As System.Nullable(Of Integer)()
            Get
                Return Me.codMotivoLiberacaoListField
            End Get
            Set
                ' Assigning a new array raises one notification for the whole list, however many
                ' entries differ.
                Me.codMotivoLiberacaoListField = value
                Me.RaisePropertyChanged("codMotivoLiberacaoList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdMotivoLiberacaoCriterios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdMotivoLiberacaoCriterios() As crdMotivoLiberacaoCriterioED()
            Get
                Return Me.crdMotivoLiberacaoCriteriosField
            End Get
            Set
                Me.crdMotivoLiberacaoCriteriosField = value
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterios")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdProcessos() As crdProcessoED()
            Get
                ' The getter returns the array held, not a copy. Replacing an element by index
                ' changes what gets serialized without raising PropertyChanged; only assigning a
                ' new array does.
                Return Me.crdProcessosField
            End Get
            Set
                Me.crdProcessosField = value
                Me.RaisePropertyChanged("crdProcessos")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' descricao has no length or content check. The assigned string is stored and
                ' later written as element text, with the serializer escaping XML special
                ' characters.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Boolean
            Get
                ' Through this getter, False and an absent element look the same. Only
                ' exibeMsgSpecified tells whether False was actually received.
                Return Me.exibeMsgField
            End Get
            Set
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntMotLiberacaoCrd() As Integer
            Get
                Return Me.nroIntMotLiberacaoCrdField
            End Get
            Set
                Me.nroIntMotLiberacaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLiberacaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLiberacaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                ' qtdItem is an independent Short. Nothing here derives it from, or keeps it equal
                ' to, the length of any of the arrays above.
                Me.qtdItemField = value
                Me.RaisePropertyChanged("qtdItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdItemSpecified() As Boolean
            Get
                Return Me.qtdItemFieldSpecified
            End Get
            Set
                ' As with the other flags, False here keeps qtdItem out of the XML even when it
                ' holds a nonzero number such as 3.
                Me.qtdItemFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here hear only about this object's own properties, not about changes
        ''' inside the objects held in its arrays.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local-copy pattern as in the other two classes guards against the event
            ' field changing between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
