Option Strict Off
Option Explicit On


Namespace RelatorioWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class getRelatorioProcFisicosExaminadosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As relatorioED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relatorioED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioResumoGeralED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioResumoGeralEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioResumoGeralEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioResumoGeralEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorRegionalED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorRegionalEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorRegionalEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorRegionalEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosExaminadosED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosExaminadosEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosExaminadosEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosExaminadosEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosNaoLocalizadosED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosNaoLocalizadosEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioProcFisicosNaoLocalizadosEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioProcFisicosNaoLocalizadosEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioPorItemCriterioED", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioPorItemCriterioEDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relatorioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRelatorioPorItemCriterioEDResponse", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class getRelatorioPorItemCriterioEDResponse1
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioFolhadeRosto", WrapperNamespace:="http://relatorio.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class relatorioFolhadeRostoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As distribuicaoExpedienteED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorio.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class RelatorioRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.RelatorioWS.RelatorioRNImpl)
        Implements ZALRIVO.RelatorioWS.RelatorioRNImpl
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioResumoGeralED(ByVal request As getRelatorioResumoGeralEDRequest) As getRelatorioResumoGeralEDResponse1 Implements RelatorioRNImpl.getRelatorioResumoGeralED
            Return MyBase.Channel.getRelatorioResumoGeralED(request)
        End Function
        
        Public Function getRelatorioResumoGeralED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioResumoGeralEDRequest = New getRelatorioResumoGeralEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioResumoGeralEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioResumoGeralED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoPorRegionalED(ByVal request As getRelatorioFiscalizacaoPorRegionalEDRequest) As getRelatorioFiscalizacaoPorRegionalEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoPorRegionalED
            Return MyBase.Channel.getRelatorioFiscalizacaoPorRegionalED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoPorRegionalED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoPorRegionalEDRequest = New getRelatorioFiscalizacaoPorRegionalEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoPorRegionalEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoPorRegionalED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoPorCredenciadoED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoEDRequest) As getRelatorioFiscalizacaoPorCredenciadoEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoPorCredenciadoED
            Return MyBase.Channel.getRelatorioFiscalizacaoPorCredenciadoED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoPorCredenciadoED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoPorCredenciadoEDRequest = New getRelatorioFiscalizacaoPorCredenciadoEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoPorCredenciadoEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoPorCredenciadoED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoTotalPorTrimestreED(ByVal request As getRelatorioFiscalizacaoTotalPorTrimestreEDRequest) As getRelatorioFiscalizacaoTotalPorTrimestreEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoTotalPorTrimestreED
            Return MyBase.Channel.getRelatorioFiscalizacaoTotalPorTrimestreED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoTotalPorTrimestreED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoTotalPorTrimestreEDRequest = New getRelatorioFiscalizacaoTotalPorTrimestreEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoTotalPorTrimestreEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoTotalPorTrimestreED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED(ByVal request As getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest) As getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED
            Return MyBase.Channel.getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest = New getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest) As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED
            Return MyBase.Channel.getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest = New getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest) As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse1 Implements RelatorioRNImpl.getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED
            Return MyBase.Channel.getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED(request)
        End Function
        
        Public Function getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest = New getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioProcFisicosExaminadosED(ByVal request As getRelatorioProcFisicosExaminadosEDRequest) As getRelatorioProcFisicosExaminadosEDResponse1 Implements RelatorioRNImpl.getRelatorioProcFisicosExaminadosED
            Return MyBase.Channel.getRelatorioProcFisicosExaminadosED(request)
        End Function
        
        Public Function getRelatorioProcFisicosExaminadosED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioProcFisicosExaminadosEDRequest = New getRelatorioProcFisicosExaminadosEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioProcFisicosExaminadosEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioProcFisicosExaminadosED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioProcFisicosNaoLocalizadosED(ByVal request As getRelatorioProcFisicosNaoLocalizadosEDRequest) As getRelatorioProcFisicosNaoLocalizadosEDResponse1 Implements RelatorioRNImpl.getRelatorioProcFisicosNaoLocalizadosED
            Return MyBase.Channel.getRelatorioProcFisicosNaoLocalizadosED(request)
        End Function
        
        Public Function getRelatorioProcFisicosNaoLocalizadosED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioProcFisicosNaoLocalizadosEDRequest = New getRelatorioProcFisicosNaoLocalizadosEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioProcFisicosNaoLocalizadosEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioProcFisicosNaoLocalizadosED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_getRelatorioPorItemCriterioED(ByVal request As getRelatorioPorItemCriterioEDRequest) As getRelatorioPorItemCriterioEDResponse1 Implements RelatorioRNImpl.getRelatorioPorItemCriterioED
            Return MyBase.Channel.getRelatorioPorItemCriterioED(request)
        End Function
        
        Public Function getRelatorioPorItemCriterioED(ByVal arg0 As relatorioED) As relatorioED
            Dim inValue As getRelatorioPorItemCriterioEDRequest = New getRelatorioPorItemCriterioEDRequest()
            inValue.arg0 = arg0
            Dim retVal As getRelatorioPorItemCriterioEDResponse1 = CType(Me,RelatorioRNImpl).getRelatorioPorItemCriterioED(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RelatorioWS_RelatorioRNImpl_relatorioFolhadeRosto(ByVal request As relatorioFolhadeRostoRequest) As relatorioFolhadeRostoResponse Implements RelatorioRNImpl.relatorioFolhadeRosto
            Return MyBase.Channel.relatorioFolhadeRosto(request)
        End Function
        
        Public Function relatorioFolhadeRosto(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista) As expedienteED()
            Dim inValue As relatorioFolhadeRostoRequest = New relatorioFolhadeRostoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As relatorioFolhadeRostoResponse = CType(Me,RelatorioRNImpl).relatorioFolhadeRosto(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
