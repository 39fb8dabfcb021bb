Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace SngCertidaoWS
    
    ''' <summary>
    ''' Record returned by consultaPorNroDocumentum. No screen reads its fields.
    ''' </summary>
    Public Class certidaoContratoR
    End Class
    
    ''' <summary>
    ''' Typed SOAP client where each operation appears twice. The explicit interface implementation
    ''' takes the request wrapper and forwards it to the WCF channel. The public overload takes
    ''' plain arguments, builds the wrapper, sends it through the interface and unwraps its [return]
    ''' member. An instance owns one channel, and closing or aborting the client releases it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CertidaoContratoSoapClient
        Inherits System.ServiceModel.ClientBase(Of DRALAVO.SngCertidaoWS.CertidaoContratoSoap)
        Implements DRALAVO.SngCertidaoWS.CertidaoContratoSoap
        
        ''' <summary>
        ''' With no arguments, the endpoint comes from the configuration entry whose contract is
        ''' SngCertidaoWS.CertidaoContratoSoap, and ClientBase throws if it cannot pick exactly one
        ''' such entry.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named configuration entry, whose binding
        ''' is still used.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address both come from code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SngCertidaoWS_CertidaoContratoSoap_consultaPorNroDocumentum(ByVal request As DRALAVO.SngCertidaoWS.consultaPorNroDocumentum) As DRALAVO.SngCertidaoWS.consultaPorNroDocumentumResponse Implements DRALAVO.SngCertidaoWS.CertidaoContratoSoap.consultaPorNroDocumentum
            ' Channel is created on first use and opened by the first call, and faults or timeouts
            ' from the service surface here as exceptions.
            Return MyBase.Channel.consultaPorNroDocumentum(request)
        End Function
        
        Public Function consultaPorNroDocumentum(ByVal nroIntDocumentum As Long) As DRALAVO.SngCertidaoWS.certidaoContratoR
            Dim inValue As DRALAVO.SngCertidaoWS.consultaPorNroDocumentum = New DRALAVO.SngCertidaoWS.consultaPorNroDocumentum(nroIntDocumentum)
            ' The cast is required because on the class itself the name consultaPorNroDocumentum
            ' refers to this Long overload, and the wrapper-taking member is reachable only
            ' through the interface.
            Dim retVal As DRALAVO.SngCertidaoWS.consultaPorNroDocumentumResponse = CType(Me,DRALAVO.SngCertidaoWS.CertidaoContratoSoap).consultaPorNroDocumentum(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SngCertidaoWS_CertidaoContratoSoap_regeraCertidao(ByVal request As DRALAVO.SngCertidaoWS.regeraCertidao) As DRALAVO.SngCertidaoWS.regeraCertidaoResponse Implements DRALAVO.SngCertidaoWS.CertidaoContratoSoap.regeraCertidao
            Return MyBase.Channel.regeraCertidao(request)
        End Function
        
        ''' <summary>
        ''' Returns the certificate PDF, Base64-encoded.
        ''' </summary>
        Public Function regeraCertidao(ByVal nroIntCertidao As Long) As String
            ' Same pattern as consultaPorNroDocumentum: wrap the Long, call through the interface,
            ' and return the inner string unchanged, leaving its decoding (for example with
            ' Convert.FromBase64String) to the caller.
            Dim inValue As DRALAVO.SngCertidaoWS.regeraCertidao = New DRALAVO.SngCertidaoWS.regeraCertidao(nroIntCertidao)
            Dim retVal As DRALAVO.SngCertidaoWS.regeraCertidaoResponse = CType(Me,DRALAVO.SngCertidaoWS.CertidaoContratoSoap).regeraCertidao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SngCertidaoWS_CertidaoContratoSoap_geraCertidao(ByVal request As DRALAVO.SngCertidaoWS.geraCertidao) As DRALAVO.SngCertidaoWS.geraCertidaoResponse Implements DRALAVO.SngCertidaoWS.CertidaoContratoSoap.geraCertidao
            Return MyBase.Channel.geraCertidao(request)
        End Function
        
        ''' <summary>
        ''' Returns the certificate PDF, Base64-encoded.
        ''' </summary>
        Public Function geraCertidao(ByVal nroIntContrato As Long, ByVal observacao As String) As String
            ' observacao goes into the wrapper as given, with no trimming or length check here.
            Dim inValue As DRALAVO.SngCertidaoWS.geraCertidao = New DRALAVO.SngCertidaoWS.geraCertidao(nroIntContrato, observacao)
            Dim retVal As DRALAVO.SngCertidaoWS.geraCertidaoResponse = CType(Me,DRALAVO.SngCertidaoWS.CertidaoContratoSoap).geraCertidao(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
