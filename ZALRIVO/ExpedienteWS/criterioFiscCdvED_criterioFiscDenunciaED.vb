' Defines five XML-serializable data classes that XmlSerializer writes and reads as the bodies of
' ExpedienteWS service messages. Two criterion classes, criterioFiscCdvED and
' criterioFiscDenunciaED, each hold codes, texts, flags and an array of destination-type entries
' (tipoDestinoCritCdvED and tipoDestinoCritDenunciaED), which are written as repeated child
' elements. crdTipoDestinoCriterioED has the same shape as the destination-type entries, but no
' class here refers to it. Each setter stores its value and then raises PropertyChanged with the
' property's name. Each value-type property has a companion *Specified flag that the serializer
' reads to decide whether the element is written, and sets when it reads the element.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' XmlType puts the class in the service's XML namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors. Serializable allows the runtime serializers to copy its
    ''' fields. The class carries a destination-type code, session data and two integer identifiers,
    ''' written in that element order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class crdTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The type is Short, so an incoming value outside -32768..32767 makes deserialization fail
        ''' instead of wrapping around.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' XmlSerializer writes codGddTipoDestino only while this flag is True, and sets the flag
        ''' to True when it reads that element. A Short defaults to 0, so this flag is the only way
        ''' to tell a value sent as 0 from a value that was not sent.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a reference field, so it needs no Specified companion. When it is Nothing, the
        ''' dadosSessao element is simply left out of the output.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntTipoDestinoCritCrdField As Integer
        
        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element's position in the written sequence, and renumbering it changes
        ''' the wire format. Unqualified form writes the child without a namespace prefix. The
        ''' setter does not touch codGddTipoDestinoSpecified. If a caller assigns 5 but leaves the
        ''' flag False, the 5 stays in memory and is left out of the message.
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer still finds it by the naming
        ''' convention of property name plus "Specified", so renaming either property silently
        ''' breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the reference it is given. Changes made later inside the sessionED
        ''' object raise no notification from this class.
        ''' </summary>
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
        ''' Example: after reading &lt;nroIntCritFiscCrd&gt;42&lt;/nroIntCritFiscCrd&gt;, this
        ''' returns 42 and nroIntCritFiscCrdSpecified is True. If the element is absent, the value
        ''' stays 0 and the flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' This is the last element (Order 3). It follows the same Specified rule as the other
        ''' integer properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this event, including when the new value equals the old one.
        ''' Listeners can therefore receive notifications when nothing actually changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters in the class call this. The name string must match the property exactly, or
        ''' listeners that filter by name will miss the change. When no handler is attached,
        ''' RaiseEvent does nothing, so setter calls made during deserialization are harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same layout as crdTipoDestinoCriterioED, with identifiers for the complaint
    ''' criterion. Its instances fill the criterioFiscDenunciaED.tipoDestinoCritDenunciaED array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' As in the other classes, this flag decides whether codGddTipoDestino is written. A Short
        ''' left at 0 with the flag False produces no element.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This holds the number of the criterion the entry belongs to. It is written only while
        ''' nroIntCritFiscDenunciaFieldSpecified is True.
        ''' </summary>
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private nroIntTpDesCritDenuField As Integer
        
        Private nroIntTpDesCritDenuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 places this element first, ahead of dadosSessao at Order 1.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 makes this the final child element. A caller setting it must also set
        ''' nroIntTpDesCritDenuSpecified for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpDesCritDenu() As Integer
            Get
                Return Me.nroIntTpDesCritDenuField
            End Get
            Set
                Me.nroIntTpDesCritDenuField = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDesCritDenuSpecified() As Boolean
            Get
                Return Me.nroIntTpDesCritDenuFieldSpecified
            End Get
            Set
                Me.nroIntTpDesCritDenuFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenuSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This works the same way as the helper in the other classes, with a fresh event-args
        ''' object built on each call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the destination-type entry for criterioFiscCdvED. Unlike the other two entry
    ''' classes, it adds controlePropriedades at Order 1, which moves dadosSessao and both
    ''' identifiers one position later (Orders 2 to 4).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritCdvED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a reference field with no Specified flag. The element is omitted when the field
        ''' is Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscCdvField As Integer
        
        Private nroIntCritFiscCdvFieldSpecified As Boolean
        
        Private nroIntTpDestCritCdvField As Integer
        
        Private nroIntTpDestCritCdvFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 matches the other entry classes, so codGddTipoDestino is the first child in all
        ''' three.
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
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Inserting this at Order 1 shifts the positions of every later element in this class.
        ''' Output follows the numbered order, not the order of declaration.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Example: setting 7 together with nroIntCritFiscCdvSpecified = True writes
        ''' &lt;nroIntCritFiscCdv&gt;7&lt;/nroIntCritFiscCdv&gt; as the fourth child. Setting 7
        ''' alone writes nothing for this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCritFiscCdv() As Integer
            Get
                Return Me.nroIntCritFiscCdvField
            End Get
            Set
                Me.nroIntCritFiscCdvField = value
                Me.RaisePropertyChanged("nroIntCritFiscCdv")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 4 places this identifier last in the entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDestCritCdv() As Integer
            Get
                Return Me.nroIntTpDestCritCdvField
            End Get
            Set
                Me.nroIntTpDestCritCdvField = value
                Me.RaisePropertyChanged("nroIntTpDestCritCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDestCritCdvSpecified() As Boolean
            Get
                Return Me.nroIntTpDestCritCdvFieldSpecified
            End Get
            Set
                Me.nroIntTpDestCritCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDestCritCdvSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raises the event for the property name passed in. It does nothing when no handler
        ''' is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a criterion record with help and description texts, classification codes, an
    ''' approval indicator, an evaluation flag, a status and an array of tipoDestinoCritCdvED
    ''' entries. Elements are written in Order 0 to 10.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class criterioFiscCdvED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' For String properties without IsNullable, a Nothing value omits the element and an empty
        ''' string writes an empty element. That is how the two cases can be told apart on the wire.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' The type is SByte, so values must fit -128..127. A larger incoming value makes
        ''' deserialization fail.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field exists only in this criterion class and in tipoDestinoCritCdvED, not in the
        ''' complaint-side classes.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' This is a String, so the text passes through unchecked. Being a reference type, it has
        ''' no Specified flag.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        Private nroIntCritFiscCdvField As Integer
        
        Private nroIntCritFiscCdvFieldSpecified As Boolean
        
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An array field. When it is Nothing, no tipoDestinoCritCdvED elements are written.
        ''' </summary>
        Private tipoDestinoCritCdvEDField() As tipoDestinoCritCdvED
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Order 1. It is written only while codGddNaturezaInfrSpecified is True; otherwise the
        ''' default 0 stays unsent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This Short code follows the Specified rule. The flag must be set alongside the value for
        ''' the value to reach the message.
        ''' </summary>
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
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntCritFiscCdv() As Integer
            Get
                Return Me.nroIntCritFiscCdvField
            End Get
            Set
                Me.nroIntCritFiscCdvField = value
                Me.RaisePropertyChanged("nroIntCritFiscCdv")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' A Boolean defaults to False. temAvaliacaoSpecified is what separates an explicit False
        ''' from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' When this is False, temAvaliacao is left out even if it is True in memory.
        ''' </summary>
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
        ''' Because XmlElement, not XmlArray, is applied to the array, each item is written as a
        ''' sibling tipoDestinoCritCdvED element directly inside the criterion, with no wrapper.
        ''' IsNullable writes a Nothing item as an element marked xsi:nil. Example: a two-item array
        ''' gives two elements at position 9, and an empty array gives none. Replacing the array
        ''' raises one notification; changing an item in place raises none here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritCdvED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property tipoDestinoCritCdvED() As tipoDestinoCritCdvED()
            Get
                Return Me.tipoDestinoCritCdvEDField
            End Get
            Set
                Me.tipoDestinoCritCdvEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritCdvED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 makes this the last child of the criterion. It is a signed byte with its own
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raises PropertyChanged for the named property. Every setter calls it after storing
        ''' its value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the complaint-side criterion. Compared with criterioFiscCdvED, it has no
    ''' codGddNaturezaInfr and no controlePropriedades, and it adds indRelatorioFiscalizacao. Its
    ''' element Orders therefore run 0 to 9 and do not line up with the other class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class criterioFiscDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' This Short is written only when codGddTipoAvaliacaoFieldSpecified is True.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' This is a String indicator with no Specified flag. Nothing omits the element, and any
        ''' text is passed through unchecked.
        ''' </summary>
        Private indRelatorioFiscalizacaoField As String
        
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This holds the destination-type entries. Nothing writes no entry elements.
        ''' </summary>
        Private tipoDestinoCritDenunciaEDField() As tipoDestinoCritDenunciaED
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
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
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places this between indHomologacaoCaf and nroIntCritFiscDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRelatorioFiscalizacao() As String
            Get
                Return Me.indRelatorioFiscalizacaoField
            End Get
            Set
                Me.indRelatorioFiscalizacaoField = value
                Me.RaisePropertyChanged("indRelatorioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after reading &lt;nroIntCritFiscDenuncia&gt;12&lt;/nroIntCritFiscDenuncia&gt;,
        ''' this returns 12 and nroIntCritFiscDenunciaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean and its Specified flag work together here as they do in criterioFiscCdvED,
        ''' so an explicit False can be told apart from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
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
        ''' The array's items are written as unwrapped sibling tipoDestinoCritDenunciaED elements at
        ''' position 8. Nothing items are written as elements marked xsi:nil because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritDenunciaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property tipoDestinoCritDenunciaED() As tipoDestinoCritDenunciaED()
            Get
                Return Me.tipoDestinoCritDenunciaEDField
            End Get
            Set
                Me.tipoDestinoCritDenunciaEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritDenunciaED")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is the final element at Order 9. It is sent only while tpSituacaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' As in the other classes, this event fires on every property assignment, whether or not
        ''' the value changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
