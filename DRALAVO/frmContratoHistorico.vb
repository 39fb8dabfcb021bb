' A form that lists the history of a vehicle contract, fetched from a web service and filtered by
' plate or chassis, or by a contract number passed to the constructor when both text boxes are
' empty. Localizar builds the filter and asks for one page of 50 rows starting at iContinuacao. It
' appends the rows to the grid and enables the footer button only after a full page. Grid events
' drive the rest: search, next page, turning operation codes into text, and context-menu actions
' that open a history entry or reissue a certificate PDF. Menu permissions are set once at
' construction, and each menu event checks them against the current selection.
Imports DRALAVO.SngHistoricoWS
Imports DRALAVO.SngCertidaoWS
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Util
Imports PRInfraStr.Servidor

Public Class frmContratoHistorico

    Private mHistoricoWs As HistoricoContratoSoapClient
    Private mCertidaoWs As CertidaoContratoSoapClient
    Private mPropLista As propLista
    Private mHistoricoED As historicoContratoED
    Private mNroIntContrato As Long
    ''' <summary>
    ''' Row offset of the next page to request. It is reset to 0 on a new search and grows by the
    ''' page size after each non-empty page.
    ''' </summary>
    Private iContinuacao As Integer

    ''' <summary>
    ''' The combo is filled and set to criterion 1 (plate) before the two SNG service clients exist.
    ''' Any failure is reported through TrataErro rather than thrown.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            CarregaComboCriterio()
            cboCriterio.ValueCol = 1
            cboCriterio.Value = 1
            MenuInicial()
            mHistoricoWs = FunServ.CreateObjWebService(GetType(HistoricoContratoSoapClient), "SNG")
            mCertidaoWs = FunServ.CreateObjWebService(GetType(CertidaoContratoSoapClient), "SNG")
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Chaining to Me.New() first ensures the controls and service clients exist before Localizar
    ''' runs. With both text boxes still empty, the query is made by this contract number.
    ''' </summary>
    Public Sub New(ByVal nroIntContrato As Long)
        Me.New()
        Try
            mNroIntContrato = nroIntContrato
            Localizar(False)
            dtgHistoricoRegistro.BarraCriteriosAtiva = False
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " Métodos Privados "

    ''' <summary>
    ''' When bMais is False, a new search starts: the grid is cleared and the offset returns to 0.
    ''' When True, the next page is appended to the rows already shown.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim oHistoricoED As historicoContratoED
        Dim vItens() As historicoContratoED
        Try
            oHistoricoED = New historicoContratoED
            ' Only the text box matching the selected criterion is copied into the filter. The
            ' other field stays unset.
            Select Case cboCriterio.Value
                Case 1 : oHistoricoED.placa = prPlaca.Text
                Case 2 : oHistoricoED.chassi = prChassi.Text
            End Select
            ' The contract number is sent only when both text boxes are empty. Setting
            ' nroIntContratoSpecified is what makes the generated SOAP proxy serialize this
            ' value-type field at all.
            If (prPlaca.Text = "") And (prChassi.Text = "") Then
                oHistoricoED.nroIntContrato = mNroIntContrato
                oHistoricoED.nroIntContratoSpecified = True
            End If

            'PARAMETROS DE CONTINUAÇÃO
            mPropLista = New propLista

            If Not bMais Then
                Me.iContinuacao = 0
                Me.LimpaLista()
            End If

            ' The page size is fixed at 50. For example, after two full pages iContinuacao is 100,
            ' so the third request starts at row 100.
            mPropLista.tamanho = 50
            mPropLista.inicio = iContinuacao
            oHistoricoED.propLista = mPropLista

            vItens = mHistoricoWs.lista(oHistoricoED)
            If Not vItens Is Nothing AndAlso vItens.Length > 0 Then
                Me.dtgHistoricoRegistro.AddElemento(vItens)
                Me.dtgHistoricoRegistro.AjustaTamanhoColunas()

                '----CÓDIGO PARA CONTINUAÇÃO--------------------
                iContinuacao += mPropLista.tamanho
                ' A full page (50 rows) suggests more may follow; a short page, such as 37 rows,
                ' disables the button. If the last page holds exactly 50 rows, the next click
                ' returns nothing and simply disables the button.
                Me.dtgHistoricoRegistro.BotaoRodapeEnabled = (mPropLista.tamanho = vItens.Length)

            Else
                ' The "not found" warning appears only for a new search, never for an empty
                ' follow-up page.
                If Not bMais Then
                    FunGen.Aviso("Nenhum histórico de contrato encontrado.")
                End If
                Me.dtgHistoricoRegistro.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Items are "text;value" pairs. Value column 1 holds the codes 1 and 2 that Localizar and the
    ''' search validation compare against.
    ''' </summary>
    Private Sub CarregaComboCriterio()
        Try
            cboCriterio.AddItem("Placa" & ";" & "1")
            cboCriterio.AddItem("Chassi" & ";" & "2")
            cboCriterio.Value = 1
            Me.prPlaca.Visible = True
        Catch ex As Exception
            FunGen.TrataErro(ex.Message)
        End Try
    End Sub

    Private Sub LimpaCampos()
        Try
            prChassi.Text = ""
            prPlaca.Text = ""
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub LimpaLista()
        Try
            If Me.dtgHistoricoRegistro.ContaItens > 0 Then
                Me.dtgHistoricoRegistro.ListClear()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Details needs transaction CTR-MAN with "C", and reissue needs CTR-CRT-EMI.
    ''' HabilitarItensMenu later combines these permissions with the current selection.
    ''' </summary>
    Private Sub MenuInicial()
        Try
            Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New PRInfraStr.Servidor.Permissoes.Transacao("SNG", "CTR-MAN", "C"))
            Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjReeCert").SetaPermissao(New PRInfraStr.Servidor.Permissoes.Transacao("SNG", "CTR-CRT-EMI", ""))

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarItensMenu()

        Dim bSelecEnabled As Boolean
        Dim oItSelec As New historicoContratoED

        ' Computed before the Try, so a missing selection leaves oItSelec as an empty object
        ' instead of Nothing.
        bSelecEnabled = Not (dtgHistoricoRegistro.ItemEDSelecionado Is Nothing)

        Try
            If bSelecEnabled Then oItSelec = dtgHistoricoRegistro.ItemEDSelecionado

            Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjDetalhes").Enabled = Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjDetalhes").PossuiPermissao And bSelecEnabled

            ' Reissue is offered only for rows whose tpOperacao is "R", the operation shown as
            ' "Certidão" in the grid.
            Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjReeCert").Enabled = Me.dtgHistoricoRegistro.getItemMenu("mnuPRLObjReeCert").PossuiPermissao And bSelecEnabled And (oItSelec.tpOperacao = "R")

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Métodos usados nos Handle "

    ''' <summary>
    ''' Switching the criterion clears both text boxes and the grid, then shows only the matching
    ''' input. Results from the old criterion therefore never stay on screen under the new one.
    ''' </summary>
    Private Sub cboCriterio_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.SelectedValueChanged
        Try
            Me.prPlaca.Visible = False
            Me.prChassi.Visible = False

            LimpaCampos()
            LimpaLista()
            cboCriterio.ValueCol = 1

            Select Case cboCriterio.Value
                Case 1
                    Me.prPlaca.Visible = True
                Case 2
                    Me.prChassi.Visible = True
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgHistoricoRegistro_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgHistoricoRegistro.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgHistoricoRegistro_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgHistoricoRegistro.HabilitaItensMenuLista
        Try
            HabilitarItensMenu()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only colOperacao is translated. An unknown code is still shown, prefixed, rather than left
    ''' blank.
    ''' </summary>
    Private Sub dtgHistoricoRegistro_CellAddValue(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgHistoricoRegistro.CellAddValue
        Try
            Dim oContrato As historicoContratoED = e.ObjetoED
            Select Case e.ColunaED.Name
                Case "colOperacao"
                    Select Case oContrato.tpOperacao
                        Case "I" : e.ValorCelula = "Inclusão"
                        Case "E" : e.ValorCelula = "Cancelamento"
                        Case "A" : e.ValorCelula = "Alteração"
                        Case "R" : e.ValorCelula = "Certidão"
                        Case "S" : e.ValorCelula = "Súmula"
                        Case "G" : e.ValorCelula = "GAD-E"
                        Case "L" : e.ValorCelula = "Liberação"
                        Case Else : e.ValorCelula = "Função não prevista: " & oContrato.tpOperacao
                    End Select
            End Select
            oContrato = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgHistoricoRegistro_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgHistoricoRegistro.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the maintenance form in mode "H" for the selected history entry's nroIntHistorico. It
    ''' does nothing when no row is selected.
    ''' </summary>
    Private Sub Detalhes()
        Try
            If Not (dtgHistoricoRegistro.ItemEDSelecionado Is Nothing) Then
                Dim oHist As New historicoContratoED
                oHist = dtgHistoricoRegistro.ItemEDSelecionado
                Dim nIntHist As Long = oHist.nroIntHistorico
                Dim oForm As New frmContratoManutencao(nIntHist, "H")
                FunGen.ShowForm(oForm)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgHistoricoRegistro_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgHistoricoRegistro.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes" : Detalhes()
                Case "mnuPRLObjReeCert" : ReemiteCertidao()

            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order: no criterion, then an empty plate under criterion 1, then an empty
    ''' chassis under criterion 2. The first failure warns, passes the offending control to Aviso
    ''' and sets bCancelaEnvio.
    ''' </summary>
    Private Sub dtgHistoricoRegistro_BotaoLocalizarValida(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgHistoricoRegistro.BotaoLocalizarValida
        If (cboCriterio.Value = "") Then
            FunGen.Aviso("Nenhum critério selecionado!", cboCriterio)
            e.bCancelaEnvio = True
        ElseIf (cboCriterio.Value = 1 And prPlaca.Text = "") Then
            FunGen.Aviso("Placa não foi informada!", prPlaca)
            e.bCancelaEnvio = True
        ElseIf (cboCriterio.Value = 2 And prChassi.Text = "") Then
            FunGen.Aviso("Chassi não foi informado!", prChassi)
            e.bCancelaEnvio = True
        End If
    End Sub

    ''' <summary>
    ''' The service returns the regenerated certificate as Base64 text. It is written to a PDF in
    ''' the temporary folder, which is then started as a process by file name.
    ''' </summary>
    Private Sub ReemiteCertidao()
        Try
            Dim oHC As New historicoContratoED
            ' No selection check is made here; the menu item is enabled only when a row is
            ' selected.
            oHC = dtgHistoricoRegistro.ItemEDSelecionado
            Dim nIntDoc As Long = oHC.nroIntDocumento
            Dim sCert As String = mCertidaoWs.regeraCertidao(nIntDoc)
            ' A unique name, so a viewer still holding an earlier PDF open does not block the
            ' reissue.
            Dim sNome As String = Modulo.PastaTemp & "Certidao" & Guid.NewGuid().ToString("N") & ".pdf"
            FunGen.ConvertFileFromBase64(sCert.ToString, sNome)
            ' Using disposes only the Process object; the program that opened the PDF keeps
            ' running.
            Using proc As New Process
                proc.StartInfo.FileName = sNome
                proc.Start()
            End Using
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
