' Searches contracts through a SOAP web service by one chosen criterion (plate, chassis, contract
' number, CPF, CNPJ or period), optionally narrowed by an agent CNPJ, and shows the results 50 at
' a time in a grid. The constructor fills the criterion combo, binds each grid menu item to a
' permission and creates the service client once. Localizar builds a filter object, calls the
' service and appends rows, keeping the next offset in iContinuacao so the grid's "more" button
' can fetch the next page. Menu items are enabled from permission plus row selection, and clicking
' one opens another form for the selected contract.
Imports PRInfraStr
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Servidor.FunServ
Imports PRInfraStr.Util.FunGen

Public Class frmContratoConsultaRegistro
    ''' <summary>
    ''' Service client built once in the constructor and reused by every search.
    ''' </summary>
    Private mContratoWs As SngContratoWS.ContratoSoapClient
    ''' <summary>
    ''' Rebuilt on each search; its tamanho is the page size and is read again after the call to
    ''' advance the offset.
    ''' </summary>
    Private mPropLista As SngContratoWS.propLista
    ''' <summary>
    ''' Offset of the next page to request: reset to 0 on a new search and advanced after each page
    ''' that returns rows.
    ''' </summary>
    Private iContinuacao As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.CarregaComboCriterio()
        ' The combo items are "text;code" pairs, and every Select Case in this form matches Value
        ' against the codes 1 to 6 added in CarregaComboCriterio.
        Me.cboCriterio.ValueCol = 1
        Me.cboCriterio.Value = 1
        ' Must run after InitializeComponent, since it looks up menu items on the grid that the
        ' designer creates.
        Me.MenuInicial()

        '// Cria o objeto da WebService -------------------------------------------------
        mContratoWs = CreateObjWebService(GetType(SngContratoWS.ContratoSoapClient), "SNG")

    End Sub

#Region "Métodos Gerais"

    ''' <summary>
    ''' bMais False starts a new search from offset 0 and clears the grid; True asks for the next
    ''' page and appends it. Example: the first search returns 50 rows, so iContinuacao becomes 50
    ''' and the footer button is enabled; "more" then returns 12 rows, iContinuacao becomes 100 and
    ''' the button is disabled because 12 is less than 50.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim contrato As New SngContratoWS.contratoED
        Try
            Select Case Me.cboCriterio.Value
                Case 1 : contrato.placa = Me.prPlaca.Text
                Case 2 : contrato.chassi = Me.prChassi.Text
                Case 3 : contrato.nroContr = Me.txtNroContrato.Text
                ' CPF and CNPJ share the one cpfCnpjFin field; the Specified flag must be set or
                ' the XML serializer leaves the value out of the request.
                Case 4, 5
                    contrato.cpfCnpjFin = Me.prCpfCNPJ.Text
                    contrato.cpfCnpjFinSpecified = True
                Case 6
                    ' The date is sent as the control's masked text, trimmed.
                    contrato.dthInc = Me.prDataIni.TextMask.Trim
            End Select

            ' The agent CNPJ is added on top of whichever criterion is chosen, but only when it
            ' has been filled in.
            If Me.prCnpjAgente.Text <> "" Then
                contrato.cnpjAg = Me.prCnpjAgente.Text
                contrato.cnpjAgSpecified = True
            End If

            mPropLista = New SngContratoWS.propLista
            ' The list is cleared only for a new search, so a "more" request adds to the rows
            ' already shown.
            If bMais = False Then
                iContinuacao = 0
                LimpaLista()
            End If
            mPropLista.tamanho = 50
            mPropLista.inicio = iContinuacao
            contrato.propLista = mPropLista

            Dim Contratos As SngContratoWS.contratoED() = mContratoWs.lista(contrato)

            If Not Contratos Is Nothing AndAlso Contratos.Length > 0 Then
                Me.dtgConsultaRegistro.AddElemento(Contratos)
                Me.dtgConsultaRegistro.AjustaTamanhoColunas()
                ' The offset grows by the requested page size rather than by the rows returned; a
                ' short page disables the button, so no further request uses that offset.
                iContinuacao += mPropLista.tamanho
                Me.dtgConsultaRegistro.BotaoRodapeEnabled = (mPropLista.tamanho = Contratos.Length)
            Else
                ' An empty "more" page gives no warning; it only disables the footer button.
                If bMais = False Then Aviso("Nenhum contrato encontrado.")
                Me.dtgConsultaRegistro.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each menu item is tied to a transaction code and operation letter under "SNG";
    ''' HabilitarItensMenu later reads PossuiPermissao from these bindings.
    ''' </summary>
    Private Sub MenuInicial()
        Try
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjNovo").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-MAN", "I"))
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjEditar").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-MAN", "A"))
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-MAN", "C"))
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjHist").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-HIS", ""))
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjCertEmi").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-CRT-EMI", ""))
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjSumulaEmi").SetaPermissao(New Servidor.Permissoes.Transacao("SNG", "CTR-SUM-EMI", ""))
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarItensMenu()
        ' True only when a grid row is selected; every item except Novo needs both a selection and
        ' its permission.
        Dim MarcadaAlteravel As Boolean = Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing

        Try
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjNovo").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjNovo").PossuiPermissao
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjEditar").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjEditar").PossuiPermissao And MarcadaAlteravel
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjDetalhes").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjDetalhes").PossuiPermissao And MarcadaAlteravel
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjHist").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjHist").PossuiPermissao And MarcadaAlteravel
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjCertEmi").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjCertEmi").PossuiPermissao And MarcadaAlteravel
            Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjSumulaEmi").Enabled = Me.dtgConsultaRegistro.getItemMenu("mnuPRLObjSumulaEmi").PossuiPermissao And MarcadaAlteravel

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The codes after each semicolon are the values matched in Localizar, the validation handler
    ''' and cboCriterio_SelectedValueChanged, so all four must change together.
    ''' </summary>
    Private Sub CarregaComboCriterio()
        Try
            Me.cboCriterio.AddItem("Placa;1")
            Me.cboCriterio.AddItem("Chassi;2")

            'CONFORME ACORDADO, essas opções não ficam disponíveis para efetuar a baixa com os seguintes critérios
            If Not Servidor.FunServ.getMTM.Cliente.Contains("CRVA") Then
                Me.cboCriterio.AddItem("Nº Contrato;3")
                Me.cboCriterio.AddItem("CPF;4")
                Me.cboCriterio.AddItem("CNPJ;5")
                Me.cboCriterio.AddItem("Período;6")
            End If

            ' Defaults to plate, which is why only the plate input is made visible here.
            Me.cboCriterio.Value = 1
            Me.prPlaca.Visible = True
        Catch ex As Exception
            TrataErro(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Also clears the agent CNPJ, so changing criterion discards that filter too.
    ''' </summary>
    Private Sub LimpaCampos()
        Try
            Me.prChassi.Text = ""
            Me.prPlaca.Text = ""
            Me.prCpfCNPJ.Text = ""
            Me.prCnpjAgente.Text = ""
            Me.txtNroContrato.Text = ""
            Me.prDataIni.Text = ""
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub LimpaLista()
        Try
            If Me.dtgConsultaRegistro.ContaItens > 0 Then Me.dtgConsultaRegistro.ListClear()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Eventos "

    ''' <summary>
    ''' Hides every input, then shows only the one for the new criterion; fields and list are
    ''' cleared so neither old input nor old results stay on screen under a different criterion.
    ''' </summary>
    Private Sub cboCriterio_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.SelectedValueChanged
        Try
            Me.prPlaca.Visible = False
            Me.prChassi.Visible = False
            Me.txtNroContrato.Visible = False
            Me.prCpfCNPJ.Visible = False
            Me.prDataIni.Visible = False
            LimpaCampos()
            LimpaLista()

            Me.cboCriterio.ValueCol = 1
            Select Case Me.cboCriterio.Value
                Case 1 : Me.prPlaca.Visible = True
                Case 2 : Me.prChassi.Visible = True
                Case 3 : Me.txtNroContrato.Visible = True
                ' CPF and CNPJ share one control; its label and document type are switched so it
                ' accepts the matching document.
                Case 4
                    Me.prCpfCNPJ.LabelText = "CPF:"
                    Me.prCpfCNPJ.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
                    Me.prCpfCNPJ.Visible = True
                Case 5
                    Me.prCpfCNPJ.LabelText = "CNPJ:"
                    Me.prCpfCNPJ.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
                    Me.prCpfCNPJ.Visible = True
                Case 6 : Me.prDataIni.Visible = True
            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only if BotaoLocalizarValida did not cancel the send, and always starts a fresh search.
    ''' </summary>
    Private Sub dtgConsultaRegistro_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgConsultaRegistro.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgConsultaRegistro_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgConsultaRegistro.HabilitaItensMenuLista
        Try
            HabilitarItensMenu()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the raw enum values in the restriction type and status columns with Portuguese
    ''' labels; other columns, and enum values not listed, keep the value the grid supplied.
    ''' </summary>
    Private Sub dtgConsultaRegistro_CellAddValue(ByVal sender As Object, ByVal e As prDataGrid.CellAddValueEventArgs) Handles dtgConsultaRegistro.CellAddValue
        Try
            Dim contrato As SngContratoWS.contratoED = CType(e.ObjetoED, SngContratoWS.contratoED)
            Select Case e.ColunaED.Name
                Case "colTipoRestricao"
                    Select Case contrato.tpRestr
                        Case SngContratoWS.tipoRestricaoEnum.ARREND_MERCANTIL : e.ValorCelula = "Arrendamento"
                        Case SngContratoWS.tipoRestricaoEnum.RES_DOMINIO : e.ValorCelula = "Reserva de Domínio"
                        Case SngContratoWS.tipoRestricaoEnum.ALIE_FIDUC : e.ValorCelula = "Alienação Fiduciária"
                    End Select
                Case "colStatus"
                    Select Case contrato.status
                        Case SngContratoWS.statusContratoEnum.AGUARDA_PAG : e.ValorCelula = "Aguarda pagamento"
                        Case SngContratoWS.statusContratoEnum.AGUARDA_REG : e.ValorCelula = "Aguarda registro"
                        Case SngContratoWS.statusContratoEnum.REGISTRADO : e.ValorCelula = "Registrado"
                    End Select
            End Select
            contrato = Nothing

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for the next page, continuing from iContinuacao.
    ''' </summary>
    Private Sub dtgConsultaRegistro_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgConsultaRegistro.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the same menu item names used in MenuInicial and HabilitarItensMenu.
    ''' </summary>
    Private Sub dtgConsultaRegistro_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgConsultaRegistro.ItemMenuClicado
        Try
            With e
                Select Case .sToolName
                    Case "mnuPRLObjNovo" : Novo()
                    Case "mnuPRLObjEditar" : Editar()
                    Case "mnuPRLObjHist" : Historico()
                    Case "mnuPRLObjSumulaEmi" : EmiteSumula()
                    Case "mnuPRLObjCertEmi" : EmiteCertidao()
                    Case "mnuPRLObjDetalhes" : Detalhes()
                End Select
            End With

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Novo()
        Try
            ' A new contract is opened with no id and mode "I".
            Dim frmNew As New frmWebBrowser(Nothing, "I")
            ShowForm(frmNew)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Editar()
        Try
            If Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing Then
                Dim lObjED As New SngContratoWS.contratoED
                lObjED = CType(Me.dtgConsultaRegistro.ItemEDSelecionado, SngContratoWS.contratoED) 'Acessando item selecionado
                ' The edit, history and details forms receive only the contract's internal number,
                ' not the row object.
                Dim nID As Long = lObjED.nroIntContr
                Dim frmNew As New frmWebBrowser(nID, "A")
                ShowForm(frmNew)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Historico()
        Try
            If Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing Then
                Dim lObjED As New SngContratoWS.contratoED
                lObjED = CType(Me.dtgConsultaRegistro.ItemEDSelecionado, SngContratoWS.contratoED) 'Acessando item selecionado
                Dim nID As Long = lObjED.nroIntContr
                Dim frmNew As New frmContratoHistorico(nID)
                ShowForm(frmNew) 'Apresenta o form no estado Somente Leitura
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Detalhes()
        Try
            If Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing Then
                Dim lObjED As New SngContratoWS.contratoED
                lObjED = CType(Me.dtgConsultaRegistro.ItemEDSelecionado, SngContratoWS.contratoED) 'Acessando item selecionado
                Dim nID As Long = lObjED.nroIntContr
                Dim frmNew As New frmContratoManutencao(nID, "D")
                ShowForm(frmNew) 'Apresenta o form no estado Somente Leitura
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub EmiteSumula()
        Try
            If Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing Then
                Dim lObjED As New SngContratoWS.contratoED
                lObjED = CType(Me.dtgConsultaRegistro.ItemEDSelecionado, SngContratoWS.contratoED) 'Acessando item selecionado
                ' The summary and certificate forms receive the whole selected contract object.
                Dim frmNew As New frmEmissaoSumula(lObjED)
                ShowForm(frmNew)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub EmiteCertidao()
        Try
            If Not Me.dtgConsultaRegistro.ItemEDSelecionado Is Nothing Then
                Dim lObjED As New SngContratoWS.contratoED
                lObjED = CType(Me.dtgConsultaRegistro.ItemEDSelecionado, SngContratoWS.contratoED) 'Acessando item selecionado
                Dim frmNew As New frmEmissaoCertidao(lObjED)
                ShowForm(frmNew)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the search when no criterion is chosen or the input for the chosen criterion is
    ''' empty; the agent CNPJ is never required.
    ''' </summary>
    Private Sub dtgConsultaRegistro_BotaoLocalizarValida(ByVal sender As Object, ByVal e As prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgConsultaRegistro.BotaoLocalizarValida
        Try
            If Me.cboCriterio.Value = "" Then
                Aviso("Nenhum critério selecionado!", Me.cboCriterio)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 1 And Me.prPlaca.Text = "" Then
                Aviso("Placa não foi informada!", Me.prPlaca)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 2 And Me.prChassi.Text = "" Then
                Aviso("Chassi não foi informado!", Me.prChassi)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 3 And Me.txtNroContrato.Text = "" Then
                Aviso("Nº de contrato não foi informado!", Me.txtNroContrato)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 4 And Me.prCpfCNPJ.Text = "" Then
                Aviso("CPF não foi informado!", Me.prCpfCNPJ)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 5 And Me.prCpfCNPJ.Text = "" Then
                Aviso("CNPJ não foi informado!", Me.prCpfCNPJ)
                e.bCancelaEnvio = True
            ElseIf Me.cboCriterio.Value = 6 And Me.prDataIni.Text = "" Then
                Aviso("Período não foi informado!", Me.prDataIni)
                e.bCancelaEnvio = True
            End If

        Catch ex As Exception
            TrataErro(ex.Message)
        End Try
    End Sub

#End Region

End Class
