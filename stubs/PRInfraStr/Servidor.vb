' Stand-in for the library PRInfraStr (see README): the server side helpers the DRALAVO screens call, with a plain
' sign-in stand-in whose user, client code and granted transactions come from the program's settings.
Imports System.Configuration
Imports System.ServiceModel

Namespace Servidor

    ''' <summary>The signed-in user: user name, client code and the transactions granted (SISTEMA/TRANSACAO/OPERACAO).</summary>
    Public Class MTM
        Public Property Usuario As String
        Public Property Cliente As String
        Public Property Transacoes As New List(Of String)
    End Class

    Public Module FunServ

        Private mMTM As MTM

        ''' <summary>The signed-in user, read from the settings Usuario, Cliente and Transacoes on first use.</summary>
        Public ReadOnly Property getMTM As MTM
            Get
                If mMTM Is Nothing Then
                    Dim ajustes = ConfigurationManager.AppSettings
                    mMTM = New MTM With {.Usuario = If(ajustes("Usuario"), ""), .Cliente = If(ajustes("Cliente"), "")}
                    For Each t As String In If(ajustes("Transacoes"), "").Split(";"c)
                        If t.Trim <> "" Then mMTM.Transacoes.Add(t.Trim.ToUpper)
                    Next
                End If
                Return mMTM
            End Get
        End Property

        ''' <summary>Creates the web service client of type tipo for the system (setting of that name: the base address);
        ''' the service address is the base plus the client class name without "SoapClient".</summary>
        Public Function CreateObjWebService(tipo As Type, sistema As String) As Object
            Dim baseEndereco As String = ConfigurationManager.AppSettings(sistema)
            If String.IsNullOrEmpty(baseEndereco) Then Throw New ConfigurationErrorsException("Endereço do sistema " & sistema & " não configurado.")
            Dim nome As String = tipo.Name
            If nome.EndsWith("SoapClient") Then nome = nome.Substring(0, nome.Length - "SoapClient".Length)
            Dim ligacao As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue, .MaxBufferSize = Integer.MaxValue}
            ligacao.ReaderQuotas.MaxStringContentLength = Integer.MaxValue
            ligacao.ReaderQuotas.MaxArrayLength = Integer.MaxValue
            Return Activator.CreateInstance(tipo, ligacao, New EndpointAddress(baseEndereco & nome))
        End Function

    End Module

    Namespace Permissoes

        ''' <summary>A transaction of a system with an operation; granted when the signed-in user holds it.</summary>
        Public Class Transacao
            Public ReadOnly Property Sistema As String
            Public ReadOnly Property Transacao As String
            Public ReadOnly Property Operacao As String

            Public Sub New(sistema As String, transacao As String, operacao As String)
                Me.Sistema = sistema
                Me.Transacao = transacao
                Me.Operacao = operacao
            End Sub

            Public ReadOnly Property Concedida As Boolean
                Get
                    Return FunServ.getMTM.Transacoes.Contains(ToString().ToUpper)
                End Get
            End Property

            Public Overrides Function ToString() As String
                Return Sistema & "/" & Transacao & "/" & Operacao
            End Function
        End Class

    End Namespace

End Namespace
