''' <summary>The SNG web page that includes ("I") or changes ("A") a contract, shown in a browser. Its address is the
''' setting SNGWeb plus the page, the function and, for a change, the contract's internal number.</summary>
Public Class frmWebBrowser
    Inherits System.Windows.Forms.Form

    Private ReadOnly mNavegador As New WebBrowser With {.Dock = DockStyle.Fill}

    Public Sub New(ByVal nroIntContr As Long, ByVal funcao As String)
        Endereco = System.Configuration.ConfigurationManager.AppSettings("SNGWeb") & "Contrato?funcao=" & funcao &
                   If(nroIntContr <> 0, "&nroIntContr=" & nroIntContr, "")
        Me.Text = If(funcao = "I", "Inclusão de contrato", "Alteração de contrato")
        Me.Size = New Size(800, 600)
        Me.Controls.Add(mNavegador)
        Try
            mNavegador.Navigate(Endereco)
        Catch ex As Exception
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>The address of the page shown.</summary>
    Public ReadOnly Property Endereco As String

End Class
