' Shows a financing contract's details on a form and issues its certificate through the SNG
' certificate web service. The constructor creates the service client, then copies the contract
' into read-only fields and keeps it in mContratoED. The print button requires an observation,
' then calls EmiteCertidao. EmiteCertidao requests the certificate, saves the returned content as
' a temporary PDF and opens it. Errors go to FunGen.TrataErro.
Imports DRALAVO.SngCertidaoWS
Imports DRALAVO.SngContratoWS
Imports PRInfraStr
Imports PRInfraStr.Util

Public Class frmEmissaoCertidao


    Private mCertidaoWs As SngCertidaoWS.CertidaoContratoSoapClient
    ''' <summary>
    ''' Set in CarregaForm and read again only when the print button is clicked.
    ''' </summary>
    Private mContratoED As contratoED

    Public Sub New(ByVal contratoED As contratoED)
        Try
            InitializeComponent()

            ' The client is created before the fields are filled, so a failure here skips
            ' CarregaForm and leaves the form empty.
            mCertidaoWs = Servidor.FunServ.CreateObjWebService(GetType(CertidaoContratoSoapClient), "SNG")

            CarregaForm(contratoED)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub CarregaForm(ByVal contratoED As contratoED)
        Try
            mContratoED = contratoED
            txtNroContrato.Text = contratoED.nroContr.ToString

            If contratoED.dthContr IsNot Nothing Then prDataContrato.Text = CType(contratoED.dthContr, Date)
            ' A restriction type outside these three cases leaves txtTipoRestricao unchanged.
            Select Case contratoED.tpRestr
                Case tipoRestricaoEnum.ARREND_MERCANTIL
                    txtTipoRestricao.Text = "Arrendamento"
                Case tipoRestricaoEnum.RES_DOMINIO
                    txtTipoRestricao.Text = "Reserva de Domínio"
                Case tipoRestricaoEnum.ALIE_FIDUC
                    txtTipoRestricao.Text = "Alienação Fiduciária"
            End Select

            If contratoED.dthInc IsNot Nothing Then prDataInclusao.Text = CType(contratoED.dthInc, Date)
            txtPlaca.Text = contratoED.placa
            txtChassi.Text = contratoED.chassi
            prCnpjAgente.Text = contratoED.cnpjAg.ToString
            txtNomeDevedor.Text = contratoED.nomeFin.ToString


        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub EmiteCertidao(ByVal contratoED As contratoED)
        Try
            Dim pdf As String = Nothing

            ' The certificate is requested by the internal contract number, nroIntContr, not by
            ' the nroContr value shown in txtNroContrato.
            pdf = mCertidaoWs.geraCertidao(contratoED.nroIntContr, prObsCertidao.Text)
            ' A unique name in the temp folder, so a viewer still holding an earlier
            ' certificate open does not block the new one.
            Dim arquivo As String = PastaTemp() & "Certidao" & Guid.NewGuid().ToString("N") & ".pdf"
            FunGen.ConvertFileFromBase64(pdf.ToString, arquivo)
            ' Starting the saved file as a process opens the certificate for viewing.
            Using processo As New Process
                processo.StartInfo.FileName = arquivo
                processo.Start()
            End Using
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImprimir_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Try
            ' Only a completely empty observation is rejected, so text made only of spaces still
            ' issues a certificate.
            If prObsCertidao.Text <> "" Then
                EmiteCertidao(mContratoED)
            Else
                FunGen.Aviso("Observação não informada!", prObsCertidao)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnFechar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()

    End Sub
End Class
