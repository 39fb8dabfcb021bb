' Sets up the contract maintenance form in one of two modes picked by the screen-function code:
' "H" creates the history web service client, shows the update group and loads history details,
' while "D" creates the contract client, hides that group and loads contract details.
Imports PRInfraStr.Util.FunGen
Imports DRALAVO.SngHistoricoWS
Imports DRALAVO.SngContratoWS

Partial Public Class frmContratoManutencao
    Inherits System.Windows.Forms.Form


    Public Sub New(ByVal nroInt As Long, ByVal FuncaoTela As String)

        Try

            ' Essa chamada é exigida pelo designer.
            InitializeComponent()
            mFuncaoTela = FuncaoTela

            ' A code other than "H" or "D" matches no case, so no client is created and nothing is
            ' loaded.
            Select Case FuncaoTela
                Case "H"
                    mHistoricoWs = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(HistoricoContratoSoapClient), "SNG")

                    AjustaFormHistorico(True)
                    DetalhesHistorico(nroInt)

                Case "D"
                    mContratoWs = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ContratoSoapClient), "SNG")

                    AjustaFormHistorico(False)
                    Detalhes(nroInt)
            End Select


        Catch ex As Exception
            TrataErro(ex)

        End Try
    End Sub


    Private Sub AjustaFormHistorico(ByVal bValor As Boolean)
        Try
            If bValor = True Then
                Me.gbAtualizacao.Visible = True
                Me.pnBotoes.Top = gbAtualizacao.Top + 80

            Else
                Me.gbAtualizacao.Visible = False
                ' With the update group hidden, the buttons take its place and the form height
                ' shrinks to its top plus 70.
                Me.pnBotoes.Top = gbAtualizacao.Top
                Me.Size = New System.Drawing.Size(Me.Size.Width, gbAtualizacao.Top + 70)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

End Class
