Imports DRALAVO.SngContratoWS
Imports DRALAVO.SngSumulaWS
Imports PRInfraStr
Imports PRInfraStr.Util

''' <summary>Issue of the contract's summary ("Súmula"): shows the contract, asks the remark, and opens the PDF the
''' service returns.</summary>
Public Class frmEmissaoSumula

    ''' <summary>
    ''' Client for the summary service. It is created once in the constructor and reused by every
    ''' print, and EmiteSumula calls geraSumula on it.
    ''' </summary>
    Private mSumulaWs As SumulaContratoSoapClient
    ''' <summary>
    ''' The contract loaded by CarregaForm, which the print button hands to EmiteSumula. It stays
    ''' Nothing if the constructor fails before CarregaForm runs.
    ''' </summary>
    Private mContratoED As contratoED

    Public Sub New(ByVal contratoED As contratoED)
        Try
            InitializeComponent()
            ' The service client is created before the fields are filled. If creating it throws,
            ' the catch reports the error and CarregaForm is skipped, so the form opens empty.
            mSumulaWs = Servidor.FunServ.CreateObjWebService(GetType(SumulaContratoSoapClient), "SNG")
            CarregaForm(contratoED)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub CarregaForm(ByVal contratoED As contratoED)
        Try
            mContratoED = contratoED
            txtNroContrato.Text = contratoED.nroContr
            ' Both dates are optional. A null date leaves the designed field as it is instead of
            ' failing the conversion to Date.
            If contratoED.dthContr IsNot Nothing Then prDataContrato.Text = CType(contratoED.dthContr, Date)
            ' Only the three restriction kinds below get a label. Any other value leaves
            ' txtTipoRestricao with its previous text.
            Select Case contratoED.tpRestr
                Case tipoRestricaoEnum.ARREND_MERCANTIL : txtTipoRestricao.Text = "Arrendamento"
                Case tipoRestricaoEnum.RES_DOMINIO : txtTipoRestricao.Text = "Reserva de Domínio"
                Case tipoRestricaoEnum.ALIE_FIDUC : txtTipoRestricao.Text = "Alienação Fiduciária"
            End Select
            If contratoED.dthInc IsNot Nothing Then prDataInclusao.Text = CType(contratoED.dthInc, Date)
            txtPlaca.Text = contratoED.placa
            txtChassi.Text = contratoED.chassi
            prCnpjAgente.Text = contratoED.cnpjAg.ToString
            txtNomeDevedor.Text = contratoED.nomeFin
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub EmiteSumula(ByVal contratoED As contratoED)
        Try
            ' The service returns the PDF as Base64 text. The contract is identified by its
            ' internal number, and the remark typed on the form is sent with it.
            Dim pdf As String = mSumulaWs.geraSumula(contratoED.nroIntContr, prObsSumula.Text)
            ' The name is appended straight to PastaTemp()'s result with no separator added. A new
            ' GUID in "N" format (32 hex digits, no dashes) gives each issue its own file.
            Dim arquivo As String = PastaTemp() & "Sumula" & Guid.NewGuid().ToString("N") & ".pdf"
            FunGen.ConvertFileFromBase64(pdf, arquivo)
            ' Starting the file by its name hands it to the program associated with .pdf.
            ' Disposing the Process object only releases the handle, not the viewer.
            Using processo As New Process
                processo.StartInfo.FileName = arquivo
                processo.Start()
            End Using
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImprimir_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' An empty remark stops the issue with a warning tied to prObsSumula. Text made only of
        ' spaces passes this check.
        If prObsSumula.Text <> "" Then
            EmiteSumula(mContratoED)
        Else
            FunGen.Aviso("Observação não informada!", prObsSumula)
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
