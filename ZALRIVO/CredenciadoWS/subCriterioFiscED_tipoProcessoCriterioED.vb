' Defines three data classes that the XmlSerializer maps to and from elements in the credenciado
' service namespace, and each one carries a dadosSessao session object alongside its own values.
' Every property is a plain get/set over a private backing field, and each setter stores the value
' and then calls RaisePropertyChanged so that data-bound listeners are told. Each value-typed
' element is paired with a Boolean ...Specified property marked XmlIgnore. The serializer writes
' that element only when the flag is True, and it sets the flag when it reads the element. Strings
' and nested objects have no flag and are left out of the XML when they are Nothing.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    ''' <summary>
    ''' The XmlType namespace makes the serializer read and write this type's content under the
    ''' service namespace. DesignerCategory("code") keeps Visual Studio from opening the class in a
    ''' designer, and DebuggerStepThrough makes stepping into its accessors skip over them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Public Class subCriterioFiscED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference that defaults to Nothing. While it stays Nothing, the dadosSessao
        ''' element is left out of the serialized XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntCriterioField As Integer
        
        ''' <summary>
        ''' Starts as False. So even after nroIntCriterio is given a value such as 42, the element
        ''' is not written until nroIntCriterioSpecified is also set to True.
        ''' </summary>
        Private nroIntCriterioFieldSpecified As Boolean
        
        Private nroIntCriterioFixoField As Integer
        
        Private nroIntCriterioFixoFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean field defaults to False, so a written False and an absent element look the
        ''' same once read back. Only possuiAssociacaoSpecified tells the two apart.
        ''' </summary>
        Private possuiAssociacaoField As Boolean
        
        Private possuiAssociacaoFieldSpecified As Boolean
        
        Private possuiAssociacaoAtivaField As Boolean
        
        Private possuiAssociacaoAtivaFieldSpecified As Boolean
        
        Private possuiAvaliacaoField As Boolean
        
        Private possuiAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127 and maps to the XML byte type. With Option Strict Off, assigning
        ''' an Integer such as 200 still compiles, but it throws an OverflowException at run time.
        ''' </summary>
        Private tipoAssociacaoField As SByte
        
        Private tipoAssociacaoFieldSpecified As Boolean
        
        Private tipoProcessoField As Integer
        
        Private tipoProcessoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes where the element sits in the sequence (0 is written first), and the reader
        ''' expects the same sequence. Form Unqualified writes the child element without the
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' dadosSessao sees the new value. The event fires on every assignment, even when
                ' the value is unchanged.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Without its flag, the Integer default of 0 cannot be told apart from an absent element.
        ''' A reader should check nroIntCriterioSpecified before trusting a 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to
        ''' nroIntCriterio only by the name pattern "&lt;property&gt;Specified", so renaming either
        ''' property breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCriterioSpecified() As Boolean
            Get
                Return Me.nroIntCriterioFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification under the flag's name. It does not
                ' raise one for nroIntCriterio, so listeners on the value do not hear about flag
                ' changes.
                Me.nroIntCriterioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCriterioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' To send an explicit False, set possuiAssociacaoSpecified to True as well. With the flag
        ''' False, no element is written and the receiver sees only its default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property possuiAssociacao() As Boolean
            Get
                Return Me.possuiAssociacaoField
            End Get
            Set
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        ''' <summary>
        ''' The same SByte range applies here as for the backing field, with one overflow risk on
        ''' narrowing assignments under Option Strict Off.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoProcesso() As Integer
            Get
                Return Me.tipoProcessoField
            End Get
            Set
                Me.tipoProcessoField = value
                Me.RaisePropertyChanged("tipoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Read back from XML, this becomes True only when a tipoProcesso element was present. A
        ''' tipoProcesso of 0 with this flag False means the value was absent, not zero.
        ''' </summary>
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
        ''' tpSituacao is the last element in this type's sequence, at Order 10. A new element added
        ''' after it would need Order 11 to keep the sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' With no subscribers, RaiseEvent does nothing, so the setters work the same way whether
        ''' or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name is passed through unchanged. A string that does not match the real property
        ''' name leaves bound views showing stale data. Protected lets derived classes raise the
        ''' event too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The same serialization and notification pattern is used here. This type also holds two
    ''' nested objects whose elements are written in full when set and left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Public Class tipoProcessoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ajuda comes first in this type's element sequence. Like every string here it has no
        ''' Specified flag, so Nothing omits the element, while an empty string still writes an
        ''' empty element.
        ''' </summary>
        Private ajudaField As String
        
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' This nested object has no Specified flag. Its presence in the XML depends only on
        ''' whether the reference is Nothing.
        ''' </summary>
        Private tipoProcessoEDField As tipoProcessoED
        
        Private tipoProcessoKvin83dField As Integer
        
        ''' <summary>
        ''' Gates the tipoProcessoKvin83d element in the same way as the other flags: the element is
        ''' written only while this is True.
        ''' </summary>
        Private tipoProcessoKvin83dFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last member of the sequence. Setting it to Nothing removes the whole nested element
        ''' from the output.
        ''' </summary>
        Private veiCriterioFiscalizacaoEDField As criterioFiscalizacaoVeiED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' nroIntCritFiscVei is an int element at Order 2. It is written only when
        ''' nroIntCritFiscVeiSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntTpProcCritVei is sent only with its flag set. A receiver gets 0 with the flag
        ''' False when the element is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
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
        ''' The nested object is serialized as a child element at Order 4. Its own properties follow
        ''' that type's own Order and Specified rules.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' tipoProcessoKvin83d is an Integer element at Order 5. Its value and its flag are kept
        ''' apart, so setting one does not change the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoProcessoKvin83d() As Integer
            Get
                Return Me.tipoProcessoKvin83dField
            End Get
            Set
                Me.tipoProcessoKvin83dField = value
                Me.RaisePropertyChanged("tipoProcessoKvin83d")
            End Set
        End Property
        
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
        ''' tpSituacao has the same SByte range and overflow behavior as in subCriterioFiscED, but
        ''' here it sits at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Assigning a new object replaces the reference outright. Changes made later inside that
        ''' object do not raise PropertyChanged on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the only place the PropertyChanged event is raised for this type, and every
        ''' setter above goes through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Another session-carrying element type. It mixes String, Integer and Long values, each with
    ''' the same value-plus-flag handling for its value types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.procergs.com/")>  _
    Public Class individuoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A string element with no Specified flag. Nothing omits it, and any text, including an
        ''' empty string, is written.
        ''' </summary>
        Private k251CategAtualField As String
        
        Private k251CodIndivField As Integer
        
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        ''' <summary>
        ''' Long maps to the XML long type, so values beyond the Integer range fit here. It still
        ''' needs k251RegistroSpecified set before it is sent.
        ''' </summary>
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property k251CategAtual() As String
            Get
                Return Me.k251CategAtualField
            End Get
            Set
                Me.k251CategAtualField = value
                Me.RaisePropertyChanged("k251CategAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' k251CodIndiv is written at Order 2, after k251CategAtual, and only when
        ''' k251CodIndivSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251Nome sits between k251CodIndiv and k251Registro in the sequence. The reader rejects
        ''' or misplaces elements that arrive out of this order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading XML this flag is True only if a k251Registro element was present. A 0
        ''' value alone does not show whether the element was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k251SamdValid is the last element of this type, at Order 5. Its Integer default of 0 is
        ''' sent only when k251SamdValidSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is part of the INotifyPropertyChanged contract. Any binding framework that
        ''' uses that interface subscribes here to watch this type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A new object is created for each call, and the sender is always this instance, so one
        ''' handler can serve many individuoED objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
