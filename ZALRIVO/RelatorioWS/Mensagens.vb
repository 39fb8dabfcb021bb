Option Strict Off
Option Explicit On


Namespace RelatorioWS
    
    ''' <summary>
    ''' Data type that XmlSerializer maps to the XML type getRelatorioProcFisicosExaminadosED in the
    ''' report namespace; the type name comes from the class name because the attribute sets only
    ''' the namespace. It holds a single unqualified arg0 element, which matches the wrapper element
    ''' that getRelatorioProcFisicosExaminadosEDRequest further down puts on the wire. Unlike the
    ''' message classes below, it keeps its value behind a property so that bound views can follow
    ''' changes through PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class getRelatorioProcFisicosExaminadosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Code that writes this field directly skips the change
        ''' notification, so other code in the class should set the value through the property.
        ''' </summary>
        Private arg0Field As relatorioED
        
        ''' <summary>
        ''' Order 0 makes arg0 the first child element, and Unqualified writes it without a
        ''' namespace prefix, as the other members in this file do. If another member is added, it
        ''' needs a higher Order to keep the existing element first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads arg0
                ' sees the new value. There is no equality check, so assigning the same object
                ' again still raises PropertyChanged.
                Me.arg0Field = value
                ' The string has to match the property name exactly. If the property is renamed
                ' and this literal is not, listeners receive a name that no longer exists and will
                ' not refresh.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged.PropertyChanged. When no handler is attached, VB's
        ''' RaiseEvent does nothing, so setting arg0 never fails for lack of listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for properties it adds. Any
        ''' string is passed through unchecked, including Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call, with this instance as the
            ' sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the general summary report. With IsWrapped true, the body is a single
    ''' getRelatorioResumoGeralED element in the report namespace that contains arg0. The class name
    ''' is not sent, but WrapperName and the namespace are, so both have to stay as they are for the
    ''' service to match the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioResumoGeralED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioResumoGeralEDRequest
        
        ''' <summary>
        ''' The single report parameter, sent as the first and only child of the wrapper. Here it is
        ''' a public field, not a notifying property, so changing it raises no event.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The caller has to assign it before sending if the report needs
        ''' filter data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given relatorioED in arg0 without checking it, so Nothing is accepted and
        ''' simply produces a request without filter values.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message paired with getRelatorioResumoGeralEDRequest. On the wire it is named by
    ''' WrapperName, not by the class name ending in 1, so the class can be renamed without changing
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioResumoGeralEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioResumoGeralEDResponse1
        
        ''' <summary>
        ''' Written in brackets because Return is a VB keyword. The element name comes from the
        ''' field name, so the child element is called return, and it carries the relatorioED the
        ''' service sends back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        ''' <summary>
        ''' Leaves [return] as Nothing until deserialization or the caller fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given value unchanged. Nothing is allowed.
        ''' </summary>
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the report broken down by regional unit. It has the same shape as the summary
    ''' request, and only the wrapper element name tells the two calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorRegionalED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorRegionalEDRequest
        
        ''' <summary>
        ''' Single parameter, first child of the getRelatorioFiscalizacaoPorRegionalED wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills arg0 in one step; Nothing is passed through.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the regional request. Its wire name is
    ''' getRelatorioFiscalizacaoPorRegionalEDResponse, whatever the class is called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorRegionalEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorRegionalEDResponse1
        
        ''' <summary>
        ''' The result element, named return, holding one relatorioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result directly, with no validation.
        ''' </summary>
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the report by accredited party. As with every request in this file except
    ''' relatorioFolhadeRostoRequest, the body is a single relatorioED named arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoEDRequest
        
        ''' <summary>
        ''' First and only child of the getRelatorioFiscalizacaoPorCredenciadoED wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the argument into arg0; Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply paired with getRelatorioFiscalizacaoPorCredenciadoEDRequest, matched by its
    ''' WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoEDResponse1
        
        ''' <summary>
        ''' Single return element carrying the relatorioED result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the total by quarter. The wrapper name is the only difference from the other
    ''' relatorioED requests, so a mistyped WrapperName would route the call to a different
    ''' operation or to none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreEDRequest
        
        ''' <summary>
        ''' Report parameter, first child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 from the argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the quarterly total request, named by its WrapperName on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreEDResponse1
        
        ''' <summary>
        ''' Result element return with one relatorioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the quarterly total split by region, wrapped in
    ''' getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest
        
        ''' <summary>
        ''' The single report parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0; no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the quarterly total by region request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse1
        
        ''' <summary>
        ''' Result element return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the report by accredited party per quarter, using the same one-field layout as
    ''' the other report requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest
        
        ''' <summary>
        ''' First and only child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 from the argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the per-quarter accredited party request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse1
        
        ''' <summary>
        ''' Result element return with one relatorioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the detailed per-quarter accredited party report. Its WrapperName differs from
    ''' the non-detailed one only by the Detalhado suffix, so the two have to be kept distinct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest
        
        ''' <summary>
        ''' Single report parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the detailed per-quarter request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse1
        
        ''' <summary>
        ''' Result element return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the examined physical processes report. Its wrapper name and namespace match the
    ''' XML type of getRelatorioProcFisicosExaminadosED above, but this class is a WCF message
    ''' contract, while that one is an XmlSerializer data type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosExaminadosED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosExaminadosEDRequest
        
        ''' <summary>
        ''' Single report parameter in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 from the argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the examined physical processes request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosExaminadosEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosExaminadosEDResponse1
        
        ''' <summary>
        ''' Result element return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the report on physical processes not located, wrapped in
    ''' getRelatorioProcFisicosNaoLocalizadosED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosNaoLocalizadosED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosNaoLocalizadosEDRequest
        
        ''' <summary>
        ''' Single report parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the not-located processes request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosNaoLocalizadosEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosNaoLocalizadosEDResponse1
        
        ''' <summary>
        ''' Result element return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the report by criterion item, with the same one-field relatorioED layout as the
    ''' others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioPorItemCriterioED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioPorItemCriterioEDRequest
        
        ''' <summary>
        ''' Single report parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 from the argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the criterion item request. It is the last pair in this file whose result is a
    ''' single relatorioED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioPorItemCriterioEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioPorItemCriterioEDResponse1
        
        ''' <summary>
        ''' Result element return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relatorioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the cover sheet report. It is the only request here with more than one body
    ''' member and the only one that does not take a relatorioED. The wrapper name
    ''' relatorioFolhadeRosto has no ED suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioFolhadeRosto", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class relatorioFolhadeRostoRequest
        
        ''' <summary>
        ''' First child in the body (Order 0). It carries an expedienteED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        ''' <summary>
        ''' Second child in the body (Order 1). It carries a distribuicaoExpedienteED, so the
        ''' service reads it after arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As distribuicaoExpedienteED
        
        ''' <summary>
        ''' Third child in the body (Order 2). It carries a propriedadesLista. Changing any of the
        ''' Order values changes the sequence of elements on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As propriedadesLista
        
        ''' <summary>
        ''' Leaves all three arguments as Nothing, to be assigned one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order follows the Order values, so for example New(e, d, p) sends e, then
        ''' d, then p. None of them is checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    ''' <summary>
    ''' No class here names the items of this reply. They are taken as expedienteED, as in
    ''' ExpedienteWS.pesquisaExpediente, which takes the same three arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioFolhadeRostoResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class relatorioFolhadeRostoResponse
        
        ''' <summary>
        ''' Because the field is an array and XmlElement gives the name return, each item is written
        ''' as its own return element directly inside the wrapper, with no enclosing list element.
        ''' Three items therefore produce three sibling return elements, and an array that is
        ''' Nothing or empty produces none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        ''' <summary>
        ''' Leaves the result array as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so any change the caller makes to the array's items
        ''' after construction also shows in [return].
        ''' </summary>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
