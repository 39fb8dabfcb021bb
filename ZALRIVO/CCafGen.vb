Imports System.Configuration
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Data.OleDb

''' <summary>
''' Módulo geral do CAF: sessão do usuário, endereços dos serviços, banco de dados do CAF e funções
''' comuns às telas. Os valores vêm das configurações do programa (appSettings).
''' </summary>
Public Module CCafGen

#Region "Sessão"
    ''' <summary>
    ''' Usuário conectado. A entrada no sistema é um substituto simples: o usuário das configurações
    ''' ("Usuario") está conectado desde o início; vazio significa que ninguém está conectado.
    ''' </summary>
    Public psUsuario As String = ConfigurationManager.AppSettings("Usuario")

    ''' <summary>
    ''' Há um usuário conectado?
    ''' </summary>
    Public Function Logado() As Boolean
        Return Not String.IsNullOrEmpty(psUsuario)
    End Function

    ''' <summary>
    ''' O usuário conectado possui a permissão? As permissões são as transações das configurações
    ''' ("Transacoes": SISTEMA/TRANSACAO/OPERACAO separadas por ";").
    ''' </summary>
    Public Function PossuiPerm(ByVal sSistema As String, ByVal sTransacao As String, ByVal sAcao As String) As Boolean
        If Not Logado() Then Return False
        Dim sPerm As String = sSistema & "/" & sTransacao & "/" & sAcao
        For Each sItem As String In ConfigurationManager.AppSettings("Transacoes").Split(";"c)
            If sItem.Trim.Equals(sPerm, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Anexa a sessão do usuário conectado ao cliente do serviço: cada chamada leva no cabeçalho SOAP
    ''' os elementos "Usuario" e "Cliente" (sem namespace).
    ''' </summary>
    Public Sub gSubSetaDadosSessao(Of T As Class)(ByVal cliente As ClientBase(Of T))
        If Logado() Then
            cliente.Endpoint.Behaviors.Add(New CompSessao(psUsuario, ConfigurationManager.AppSettings("Cliente")))
        End If
    End Sub

    ''' <summary>
    ''' Comportamento do endpoint que acrescenta os cabeçalhos da sessão a cada mensagem enviada.
    ''' </summary>
    Private Class CompSessao
        Implements IEndpointBehavior, IClientMessageInspector

        Private ReadOnly msUsuario As String
        Private ReadOnly msCliente As String

        Public Sub New(ByVal sUsuario As String, ByVal sCliente As String)
            msUsuario = sUsuario
            msCliente = sCliente
        End Sub

        Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            request.Headers.Add(MessageHeader.CreateHeader("Usuario", "", msUsuario))
            request.Headers.Add(MessageHeader.CreateHeader("Cliente", "", msCliente))
            Return Nothing
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub

        Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class
#End Region

#Region "Serviços"
    ''' <summary>
    ''' Binding único de todos os serviços do CAF (SOAP 1.1 sobre HTTP).
    ''' </summary>
    Public Function GetBind() As Binding
        Dim oBind As New BasicHttpBinding
        oBind.MaxReceivedMessageSize = 16 * 1024 * 1024
        Return oBind
    End Function

    ''' <summary>
    ''' Endereço do serviço: o endereço base do CAF das configurações mais o nome do serviço.
    ''' </summary>
    Public Function GetEndpointAddress(ByVal sServico As String) As EndpointAddress
        Return New EndpointAddress(ConfigurationManager.AppSettings("CAF") & sServico)
    End Function
#End Region

#Region "Banco de dados"
    ''' <summary>
    ''' String de conexão do banco do CAF ("ConexaoCAF"). Quando o arquivo que ela nomeia não existe,
    ''' ele é criado a partir do esquema CAF.sql.
    ''' </summary>
    Public Function GetStringConexao() As String
        Dim sConexao As String = ConfigurationManager.AppSettings("ConexaoCAF")
        For Each sParte As String In sConexao.Split(";"c)
            Dim aPar() As String = sParte.Split(New Char() {"="c}, 2)
            If aPar.Length = 2 AndAlso aPar(0).Trim.Equals("Data Source", StringComparison.OrdinalIgnoreCase) _
               AndAlso Not IO.File.Exists(aPar(1).Trim) Then
                CriaBanco(sConexao)
            End If
        Next
        Return sConexao
    End Function

    Private Sub CriaBanco(ByVal sConexao As String)
        Dim sEsquema As String
        Using oLeitor As New IO.StreamReader(GetType(CCafGen).Assembly.GetManifestResourceStream("CAF.sql"))
            sEsquema = oLeitor.ReadToEnd
        End Using
        Dim con As New OleDbConnection
        Dim cmd As New OleDbCommand
        Try
            con.ConnectionString = sConexao
            cmd.CommandText = sEsquema
            con.Open()
            cmd.Connection = con
            cmd.ExecuteReader().Close()
        Finally
            con.Close()
        End Try
    End Sub

    Private moMDB As PRD1LibC.PRDataBase
    Private moTrataBD As PRD1LibC.GDDtrataBD

    ''' <summary>
    ''' Banco do CAF aberto na string de conexão (aberto no primeiro uso).
    ''' </summary>
    Public ReadOnly Property pMDB() As PRD1LibC.PRDataBase
        Get
            If moMDB Is Nothing Then moMDB = New PRD1LibC.PRDataBase(GetStringConexao)
            Return moMDB
        End Get
    End Property

    ''' <summary>
    ''' Tradutor de domínios sobre o banco do CAF.
    ''' </summary>
    Public ReadOnly Property pTrataBD() As PRD1LibC.GDDtrataBD
        Get
            If moTrataBD Is Nothing Then moTrataBD = New PRD1LibC.GDDtrataBD(GetStringConexao)
            Return moTrataBD
        End Get
    End Property
#End Region

#Region "Objetos gerais"
    Public goEndereco As New PRD1LibNET.CEndereco
    Public goGeral As New clGeral

    Public Enum enTipoComboCredenciado
        enEmpresas = 1
    End Enum

    ''' <summary>
    ''' Monta o combo com os tipos de credenciado (TipoCredenciadoED; valor CodigoTpCredenciado).
    ''' </summary>
    Public Sub MontarComboTipoCredenciado(ByRef oCombo As PRD1LibNET.prCombo, ByVal tipo As enTipoComboCredenciado, ByVal bPrimeiraLinhaEmBranco As Boolean, ByVal sTransacao As String)
        oCombo.Clear()
        oCombo.ValueMember = "CodigoTpCredenciado"
        oCombo.DisplayMember = "Descricao"
        If bPrimeiraLinhaEmBranco Then oCombo.AddItem(New TipoCredenciadoED(0, "", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(1, "CFC Centro de Formação de Condutores", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(5, "CRVA Centro de Reg de Veic Automotores", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(10, "CRD Centro de Remoção e Depósito", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(20, "FPT Fábrica de Placas e Tarjetas", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(14, "Despachante de Trânsito", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
        oCombo.AddItem(New TipoCredenciadoED(24, "CDV Centro de Desmanche Veicular", TipoCredenciadoED.enTipoCredenciado.enEmpresa), -1)
    End Sub
#End Region

#Region "Funções"
    ''' <summary>
    ''' Somente os dígitos do CPF digitado com máscara.
    ''' </summary>
    Public Function TiraMascaraCPF(ByVal sCPF As String) As String
        Dim sDigitos As String = ""
        For Each c As Char In sCPF
            If Char.IsDigit(c) Then sDigitos &= c
        Next
        Return sDigitos
    End Function

    ''' <summary>
    ''' O CPF (com ou sem máscara) tem 11 dígitos e os dígitos verificadores certos?
    ''' </summary>
    Public Function ValidaCPF(ByVal sCPF As String) As Boolean
        Dim sDigitos As String = TiraMascaraCPF(sCPF)
        If sDigitos.Length <> 11 Then Return False
        For iDV As Integer = 9 To 10
            Dim iSoma As Integer = 0
            For i As Integer = 0 To iDV - 1
                iSoma += Val(sDigitos(i)) * (iDV + 1 - i)
            Next
            If (iSoma * 10 Mod 11) Mod 10 <> Val(sDigitos(iDV)) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Data de um número aaaammdd; Date.MinValue para 0.
    ''' </summary>
    Public Function FormataDataYYYYMMDD(ByVal lData As Long) As Date
        If lData = 0 Then Return Date.MinValue
        Return New Date(CInt(lData \ 10000), CInt(lData \ 100 Mod 100), CInt(lData Mod 100))
    End Function

    ''' <summary>
    ''' Texto "hh:mm:ss" de uma hora hhmmss ("hh:mm" sem os segundos).
    ''' </summary>
    Public Function ForHora(ByVal sHora As String, ByVal bSemSegundos As Boolean) As String
        sHora = sHora.Trim.PadLeft(6, "0"c)
        If bSemSegundos Then Return sHora.Substring(0, 2) & ":" & sHora.Substring(2, 2)
        Return sHora.Substring(0, 2) & ":" & sHora.Substring(2, 2) & ":" & sHora.Substring(4, 2)
    End Function
#End Region

End Module
