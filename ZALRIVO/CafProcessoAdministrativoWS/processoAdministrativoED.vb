' Holds one record as a plain data object that XmlSerializer writes to XML and reads back from it.
' Each property wraps a private backing field, and its setter stores the value and then calls
' RaisePropertyChanged, which fires PropertyChanged so bound listeners see the update. Every
' Integer, Short, Long and Date member has a Boolean XxxSpecified partner that the serializer
' checks to decide whether to write the element, and sets to True when it reads the element.
' Object and array members have no such flag and are left out of the XML when they are Nothing.
' The Order values 0 to 25 on the properties fix the sequence in which child elements are written
' and expected.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' The XmlType namespace qualifies the complex type itself, while every member element is
    ''' marked Unqualified and so is written with no namespace prefix. DebuggerStepThrough makes the
    ''' debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/")>  _
    Public Class processoAdministrativoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every value-type field here, this starts at its type's default (0, or Date.MinValue
        ''' for dates) and keeps it when the element is absent on reading, so a 0 read back cannot
        ''' be told apart from a missing element without checking the matching Specified flag.
        ''' </summary>
        Private anoNroProcAdmField As Integer
        
        ''' <summary>
        ''' Every Specified flag is False on a new object, so a freshly constructed instance writes
        ''' none of its value-type elements until each flag is set to True.
        ''' </summary>
        Private anoNroProcAdmFieldSpecified As Boolean
        
        Private anoNroProcManualField As Integer
        
        Private anoNroProcManualFieldSpecified As Boolean
        
        Private anoPortariaField As Integer
        
        Private anoPortariaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This member is an object reference with no Specified partner, so Nothing means the
        ''' element is not written, and a missing element reads back as Nothing.
        ''' </summary>
        Private cancelamentoProcessoAdministrativoEDField As cancelamentoProcAdmED
        
        ''' <summary>
        ''' Short maps to xs:short, so only values from -32768 to 32767 can be held or received in
        ''' this field.
        ''' </summary>
        Private codGddSituacProcAdmField As Short
        
        Private codGddSituacProcAdmFieldSpecified As Boolean
        
        Private codGddTipoProtocoloField As Short
        
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        Private codigoMunicipioField As Integer
        
        Private codigoMunicipioFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' This array is written as repeated sibling elements named credenciadoCafLista with no
        ''' wrapper element around them.
        ''' </summary>
        Private credenciadoCafListaField() As credenciadoCafED
        
        Private credenciadoEDPesquisaField As credenciadoCafED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This date starts as Date.MinValue (0001-01-01 00:00:00) and keeps that value until it is
        ''' assigned or read from an element.
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthAberturaFinalField As Date
        
        Private dthAberturaFinalFieldSpecified As Boolean
        
        Private dthAberturaInicialField As Date
        
        Private dthAberturaInicialFieldSpecified As Boolean
        
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private dthEncerramentoFinalField As Date
        
        Private dthEncerramentoFinalFieldSpecified As Boolean
        
        Private dthEncerramentoInicialField As Date
        
        Private dthEncerramentoInicialFieldSpecified As Boolean
        
        Private listaJuizoAdmEDField() As juizoAdmissibilidadeED
        
        Private nroIntProcessoAdmField As Integer
        
        Private nroIntProcessoAdmFieldSpecified As Boolean
        
        Private nroIntServidorField As Integer
        
        Private nroIntServidorFieldSpecified As Boolean
        
        Private nroPortariaField As Integer
        
        Private nroPortariaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the only 64-bit member, and it maps to xs:long, so it can carry numbers larger
        ''' than the Integer members can.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        Private seqCodProcManualField As Integer
        
        Private seqCodProcManualFieldSpecified As Boolean
        
        Private seqNroProcAdmField As Integer
        
        Private seqNroProcAdmFieldSpecified As Boolean
        
        Private servidorEDField As servidorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoNroProcAdm() As Integer
            Get
                ' The getter returns the stored value whether or not anoNroProcAdmSpecified is
                ' True, so code reading a deserialized object should check the flag before relying
                ' on a 0.
                Return Me.anoNroProcAdmField
            End Get
            Set
                ' Storing a value does not set anoNroProcAdmSpecified. A caller that assigns only
                ' this property, for example anoNroProcAdm = 2015, still sends no anoNroProcAdm
                ' element, because the serializer skips it while the flag stays False.
                Me.anoNroProcAdmField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. The string must match the property name exactly for bound listeners to
                ' react, so renaming the property means changing this literal too.
                Me.RaisePropertyChanged("anoNroProcAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoNroProcAdmSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML. The serializer pairs it with its
                ' element only by name (element name plus Specified), so renaming either side
                ' silently breaks the pairing.
                Return Me.anoNroProcAdmFieldSpecified
            End Get
            Set
                Me.anoNroProcAdmFieldSpecified = value
                ' Flag changes are announced like data changes, so anything bound to the flag
                ' learns when a value starts or stops being sent.
                Me.RaisePropertyChanged("anoNroProcAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoNroProcManual() As Integer
            Get
                ' Every serialized property carries an Order. XmlSerializer requires that once one
                ' element member has an Order, all of them must, so a new property needs one too,
                ' and the next free number is 26.
                Return Me.anoNroProcManualField
            End Get
            Set
                Me.anoNroProcManualField = value
                Me.RaisePropertyChanged("anoNroProcManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoNroProcManualSpecified() As Boolean
            Get
                Return Me.anoNroProcManualFieldSpecified
            End Get
            Set
                Me.anoNroProcManualFieldSpecified = value
                Me.RaisePropertyChanged("anoNroProcManualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property anoPortaria() As Integer
            Get
                Return Me.anoPortariaField
            End Get
            Set
                Me.anoPortariaField = value
                Me.RaisePropertyChanged("anoPortaria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoPortariaSpecified() As Boolean
            Get
                Return Me.anoPortariaFieldSpecified
            End Get
            Set
                Me.anoPortariaFieldSpecified = value
                Me.RaisePropertyChanged("anoPortariaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cancelamentoProcessoAdministrativoED() As cancelamentoProcAdmED
            Get
                ' The getter hands back the nested object itself, so changes made through it do
                ' not pass through this setter and raise no PropertyChanged on this record.
                Return Me.cancelamentoProcessoAdministrativoEDField
            End Get
            Set
                Me.cancelamentoProcessoAdministrativoEDField = value
                Me.RaisePropertyChanged("cancelamentoProcessoAdministrativoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddSituacProcAdm() As Short
            Get
                ' The code is held as a Short with its own flag. With codGddSituacProcAdmSpecified
                ' False, a 0 here means either never set or not received.
                Return Me.codGddSituacProcAdmField
            End Get
            Set
                Me.codGddSituacProcAdmField = value
                Me.RaisePropertyChanged("codGddSituacProcAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacProcAdmSpecified() As Boolean
            Get
                Return Me.codGddSituacProcAdmFieldSpecified
            End Get
            Set
                Me.codGddSituacProcAdmFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacProcAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoMunicipio() As Integer
            Get
                Return Me.codigoMunicipioField
            End Get
            Set
                Me.codigoMunicipioField = value
                Me.RaisePropertyChanged("codigoMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoMunicipioSpecified() As Boolean
            Get
                Return Me.codigoMunicipioFieldSpecified
            End Get
            Set
                Me.codigoMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codigoMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("credenciadoCafLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property credenciadoCafLista() As credenciadoCafED()
            Get
                ' The getter returns the same array instance that was stored, so replacing an item
                ' inside it changes this record without raising PropertyChanged. Only assigning a
                ' new array raises the event.
                Return Me.credenciadoCafListaField
            End Get
            Set
                ' Because IsNullable is True, a Nothing item inside the array is written as an
                ' element marked xsi:nil rather than dropped, which keeps item positions on a
                ' round trip. A Nothing array writes no elements at all.
                Me.credenciadoCafListaField = value
                Me.RaisePropertyChanged("credenciadoCafLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property credenciadoEDPesquisa() As credenciadoCafED
            Get
                ' This holds a single object of the same type as the credenciadoCafLista items,
                ' kept apart from the list and written as its own element after it (Order 9
                ' against 8).
                Return Me.credenciadoEDPesquisaField
            End Get
            Set
                Me.credenciadoEDPesquisaField = value
                Me.RaisePropertyChanged("credenciadoEDPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthAbertura() As Date
            Get
                ' Clearing dthAberturaSpecified does not clear this field. The old date stays
                ' readable here but is no longer written to the XML.
                Return Me.dthAberturaField
            End Get
            Set
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaSpecified() As Boolean
            Get
                Return Me.dthAberturaFieldSpecified
            End Get
            Set
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dthAberturaFinal() As Date
            Get
                ' dthAberturaFinal is written before dthAberturaInicial (Order 12, then 13).
                ' Nothing in this class checks that one date precedes the other, and each has its
                ' own flag, so either can be sent alone.
                Return Me.dthAberturaFinalField
            End Get
            Set
                Me.dthAberturaFinalField = value
                Me.RaisePropertyChanged("dthAberturaFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaFinalSpecified() As Boolean
            Get
                Return Me.dthAberturaFinalFieldSpecified
            End Get
            Set
                Me.dthAberturaFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthAberturaInicial() As Date
            Get
                Return Me.dthAberturaInicialField
            End Get
            Set
                Me.dthAberturaInicialField = value
                Me.RaisePropertyChanged("dthAberturaInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaInicialSpecified() As Boolean
            Get
                Return Me.dthAberturaInicialFieldSpecified
            End Get
            Set
                Me.dthAberturaInicialFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthCancelamento() As Date
            Get
                ' This date is stored apart from the cancelamentoProcessoAdministrativoED object,
                ' and nothing here keeps the two consistent, so each must be set on its own.
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthEncerramentoFinal() As Date
            Get
                ' The same independent arrangement applies as for the dthAbertura pair: no
                ' ordering check between the two dates and a separate Specified flag for each.
                Return Me.dthEncerramentoFinalField
            End Get
            Set
                Me.dthEncerramentoFinalField = value
                Me.RaisePropertyChanged("dthEncerramentoFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoFinalSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFinalFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthEncerramentoInicial() As Date
            Get
                Return Me.dthEncerramentoInicialField
            End Get
            Set
                Me.dthEncerramentoInicialField = value
                Me.RaisePropertyChanged("dthEncerramentoInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoInicialSpecified() As Boolean
            Get
                Return Me.dthEncerramentoInicialFieldSpecified
            End Get
            Set
                Me.dthEncerramentoInicialFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaJuizoAdmED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property listaJuizoAdmED() As juizoAdmissibilidadeED()
            Get
                ' listaJuizoAdmED follows the same rules as credenciadoCafLista: one
                ' listaJuizoAdmED element per item, no wrapper, and Nothing items written as nil.
                Return Me.listaJuizoAdmEDField
            End Get
            Set
                Me.listaJuizoAdmEDField = value
                Me.RaisePropertyChanged("listaJuizoAdmED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntProcessoAdm() As Integer
            Get
                Return Me.nroIntProcessoAdmField
            End Get
            Set
                Me.nroIntProcessoAdmField = value
                Me.RaisePropertyChanged("nroIntProcessoAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcessoAdmSpecified() As Boolean
            Get
                Return Me.nroIntProcessoAdmFieldSpecified
            End Get
            Set
                Me.nroIntProcessoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcessoAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntServidor() As Integer
            Get
                ' This number is stored independently of the servidorED object, and setting either
                ' one does not update the other.
                Return Me.nroIntServidorField
            End Get
            Set
                Me.nroIntServidorField = value
                Me.RaisePropertyChanged("nroIntServidor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServidorSpecified() As Boolean
            Get
                Return Me.nroIntServidorFieldSpecified
            End Get
            Set
                Me.nroIntServidorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServidorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroPortaria() As Integer
            Get
                ' nroPortaria is independent of anoPortaria and has its own flag, so either can be
                ' sent without the other.
                Return Me.nroPortariaField
            End Get
            Set
                Me.nroPortariaField = value
                Me.RaisePropertyChanged("nroPortaria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPortariaSpecified() As Boolean
            Get
                Return Me.nroPortariaFieldSpecified
            End Get
            Set
                Me.nroPortariaFieldSpecified = value
                Me.RaisePropertyChanged("nroPortariaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property seqCodProcManual() As Integer
            Get
                Return Me.seqCodProcManualField
            End Get
            Set
                Me.seqCodProcManualField = value
                Me.RaisePropertyChanged("seqCodProcManual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodProcManualSpecified() As Boolean
            Get
                Return Me.seqCodProcManualFieldSpecified
            End Get
            Set
                Me.seqCodProcManualFieldSpecified = value
                Me.RaisePropertyChanged("seqCodProcManualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property seqNroProcAdm() As Integer
            Get
                Return Me.seqNroProcAdmField
            End Get
            Set
                Me.seqNroProcAdmField = value
                Me.RaisePropertyChanged("seqNroProcAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqNroProcAdmSpecified() As Boolean
            Get
                Return Me.seqNroProcAdmFieldSpecified
            End Get
            Set
                Me.seqNroProcAdmFieldSpecified = value
                Me.RaisePropertyChanged("seqNroProcAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property servidorED() As servidorED
            Get
                Return Me.servidorEDField
            End Get
            Set
                Me.servidorEDField = value
                Me.RaisePropertyChanged("servidorED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden delegate field, PropertyChangedEvent, for this event, and
        ''' RaisePropertyChanged reads that field directly. Events are neither public fields nor
        ''' read/write properties, so XmlSerializer never writes handlers into the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so derived classes can announce changes to their own properties
        ''' through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before it is tested, so a handler removed on
            ' another thread between the test and the call cannot make the call fail with a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously inside the setter, after the field has already
                ' changed, so a handler that throws aborts the caller's assignment statement but
                ' leaves the new value stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
