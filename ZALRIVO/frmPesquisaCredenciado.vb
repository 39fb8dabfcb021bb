' Implements a search dialog that lets the user find either a company or a professional and
' returns the chosen one wrapped in a FiscalizacaoWS.fiscalizacaoED. A CarregaForm overload
' records the transaction and an optional fixed credenciado type, then calls the base overload;
' that overload shapes the tabs and type combo and blocks on ShowDialog. While the dialog is open,
' ValidaCampos gates each search and AtualizaLista pages through the web service in blocks of
' iQTDCont, using miContinuacao as the offset. Choosing a row sets mbOK and mFiscEDWS, which
' CarregaForm returns after the dialog closes. MostraAba rebinds the shared list columns whenever
' the visible tab changes.
Imports PRD1LibNET.CFunGen
Imports PRD1LibC.GDDtrataBD
Imports PRD1LibNET.CEndereco

''' <summary>
''' Classe do form da pesquisa de credenciado para o CAF
''' </summary>
Partial Public Class frmPesquisaCredenciado
#Region "Eventos GDD"
  ''' <summary>
  ''' Evento do botão OK da lista.
  ''' Retorna os dados do credenciado selecionado.
  ''' </summary>
  ''' <param name="bCancelaUnloadAutomatico">Cancela Unload automático ao sair do evento?</param>
  Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
    Try
      ' Exactly one row must be selected; with zero or several, the result is cleared and the
      ' automatic unload is cancelled so the dialog stays open.
      If prLista.LinhasSelecionadas.Count <> 1 Then
        mFiscEDWS = Nothing
        mbOK = False
        MsgBox("Selecione um credenciado.", MsgBoxStyle.Information)
        bCancelaUnloadAutomatico = True
      Else
        mbOK = True
        mFiscEDWS = New FiscalizacaoWS.fiscalizacaoED

        ' The active tab decides which member of the result is filled; the other member stays
        ' Nothing, so callers can tell a company from a professional.
        If TabPesquisa.SelectedTab.Equals(TabPage1) Then 'Empresas
          mFiscEDWS.credenciadoED = New FiscalizacaoWS.credenciadoED
          ' The selected row is typed as the Credenciado service class and is handed to
          ' ClonarObjeto with the new FiscalizacaoWS object as the target.
          ClonarObjeto(mFiscEDWS.credenciadoED, CType(prLista.ItemEDSelecionado, CredenciadoWS.credenciadoED))
        Else 'Profissionais
          mFiscEDWS.credenciadoProfissionalED = New FiscalizacaoWS.credenciadoProfissionalED
          ClonarObjeto(mFiscEDWS.credenciadoProfissionalED, CType(prLista.ItemEDSelecionado, CredenciadoProfissionalWS.credenciadoProfissionalED))
        End If

        ' Closing ends the ShowDialog call in CarregaForm, which then reads mbOK and mFiscEDWS.
        Me.Close()
      End If
    Catch ex As Exception
      TrataErro(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Evento do botão mostrar mais
  ''' </summary>
  Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
    Try
      ' Only the list's footer button triggers a continuation page; any other menu text is
      ' ignored.
      Select Case texto
        Case "btnRodape"
          AtualizaLista(True)
      End Select
    Catch ex As Exception
      TrataErro(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Evento do botão localizar
  ''' </summary>
  Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
    Try
      ' A new search always restarts from offset zero, but only if the criteria pass validation.
      If ValidaCampos() Then
        AtualizaLista(False)
      Else
        Exit Sub
      End If
    Catch ex As Exception
      TrataErro(ex)
    End Try
  End Sub
#End Region

#Region "Atributos"
  ''' <summary>
  ''' Page size sent to the service on every request, and the row count that decides whether another
  ''' page may exist.
  ''' </summary>
  Private Const iQTDCont As Integer = 50

  ''' <summary>
  ''' Offset of the first record of the current page: 0, then 50, 100 and so on as "mostrar mais" is
  ''' pressed.
  ''' </summary>
  Private miContinuacao As Integer = 0 'Número da continuação (mostrar mais)
#End Region

#Region "Variáveis locais com Get/Set"
  ''' <summary>
  ''' Result returned by CarregaForm; it is only meaningful when mbOK is True.
  ''' </summary>
  Private mFiscEDWS As FiscalizacaoWS.fiscalizacaoED
  Private mbOK As Boolean = False
  ''' <summary>
  ''' Set from the transaction string; both permission flags choose which service list method
  ''' AtualizaLista calls.
  ''' </summary>
  Private mbPermissaoHistorico As Boolean = False
  Private mbPermissaoProcAdm As Boolean = False
  Private msTransacao As String = ""
  ''' <summary>
  ''' When set, it limits the dialog to one tab and one type code, and it overrides the type combo
  ''' in the company search.
  ''' </summary>
  Private moTipoCredenciado As TipoCredenciadoED
#End Region

#Region "Públicos"
  Public Enum enTipoPesquisaProfissional
    enTodosProfissionais = 1
    enSomenteDespachante = 2
  End Enum

  ''' <summary>
  ''' Carrega o form (permissão histórico falso)
  ''' </summary>
  ''' <param name="tipoPesquisaProfissional">Quais profissionais podem ser pesquisados?</param>
  ''' <returns>Retorna FiscalizacaoWS.fiscalizacaoED</returns>
  Public Function CarregaForm(ByVal tipoPesquisaProfissional As enTipoPesquisaProfissional) As FiscalizacaoWS.fiscalizacaoED
    Try
      ' Stored before ShowDialog because MostraAba and AtualizaLista read it while the dialog is
      ' open.
      m_TipoPesqProfis = tipoPesquisaProfissional

      If moTipoCredenciado Is Nothing Then 'Se Tipo Credenciado não foi informado, mostra ambas as abas...
        'Montando combo de tipo de credenciado para EMPRESAS...
        CCafGen.MontarComboTipoCredenciado(prTipoCredenciado, CCafGen.enTipoComboCredenciado.enEmpresas, False, msTransacao)
        ' The entry keyed "14" is removed from the company type combo; the professional search
        ' uses that same code for its despachante filter.
        If prTipoCredenciado.IndexOf("14") >= 0 Then
          prTipoCredenciado.Remove(prTipoCredenciado.IndexOf("14"))
        End If

        If mbPermissaoHistorico Then   'Quem pode ver o credenciado em histórico, não pode ver a aba de profissional
          ' With the history transaction, the professional tab is kept only if the user also holds
          ' the VEI permission in CAF for this transaction.
          If Not CCafGen.PossuiPerm("CAF", msTransacao, "VEI") Then
            'Escondendo Profissionais...
            TabPesquisa.TabPages.RemoveAt(1)
          End If
        End If
      Else
        ' With a fixed type, the tab that does not match is removed, so index 0 is then the only
        ' tab left and MostraAba binds the columns for it.
        If moTipoCredenciado.TipoCredenciado = TipoCredenciadoED.enTipoCredenciado.enEmpresa Then
          'Escondendo Profissionais...
          TabPesquisa.TabPages.RemoveAt(1)

          'Carregando Tipo Credenciado da entrada...
          prTipoCredenciado.Clear()
          prTipoCredenciado.ValueMember = "CodigoTpCredenciado"
          prTipoCredenciado.DisplayMember = "Descricao"
          ' The combo holds only the given type, selected at index 0, so the company search always
          ' sends that type code.
          prTipoCredenciado.AddItem(moTipoCredenciado, -1)
          prTipoCredenciado.SelectedIndex = 0
        Else
          'Escondendo Empresas...
          TabPesquisa.TabPages.RemoveAt(0)
        End If

        MostraAba()
      End If

      ' Blocks until the form closes, either by Close in the OK handler or by the user dismissing
      ' it, in which case mbOK stays False and Nothing is returned.
      ShowDialog()

      If mbOK Then
        Return mFiscEDWS
      Else
        Return Nothing
      End If
    Catch ex As Exception
      ' Exceptions are rethrown with the same message and the original kept as inner exception,
      ' leaving the caller to handle them.
      Throw New Exception(ex.Message, ex)
    End Try
  End Function

  ''' <summary>
  ''' Carrega o form 
  ''' Esta sobrecarga é usada quando o histórico é verdadeiro.
  ''' </summary>
  ''' <param name="sTransacao">Transação atual</param>
  ''' <param name="tipoPesquisaProfissional">Quais profissionais podem ser pesquisados?</param>
  Public Function CarregaForm(ByVal sTransacao As String, ByVal tipoPesquisaProfissional As enTipoPesquisaProfissional) As FiscalizacaoWS.fiscalizacaoED
    Try
      msTransacao = sTransacao
      ' The flags come only from the exact transaction strings; if both could match, the history
      ' search wins because AtualizaLista checks it first.
      mbPermissaoHistorico = (msTransacao = "CONSHIST")
      mbPermissaoProcAdm = (msTransacao = "CONS-PROC-ADM")
      ' Delegates to the base overload, which does the tab setup and shows the dialog.
      Return CarregaForm(tipoPesquisaProfissional)
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Function

  ''' <summary>
  ''' Carrega o form 
  ''' Esta sobrecarga é usada quando é escolhido o tipo de credenciado.
  ''' </summary>
  ''' <param name="sTransacao">Transação atual</param>
  ''' <param name="oTipoCredenciado">Este parametro serve para carregar somente o tipo de credenciado informado</param>
  ''' <param name="tipoPesquisaProfissional">Quais profissionais podem ser pesquisados?</param>
  Public Function CarregaForm(ByVal sTransacao As String, ByVal oTipoCredenciado As TipoCredenciadoED, ByVal tipoPesquisaProfissional As enTipoPesquisaProfissional) As FiscalizacaoWS.fiscalizacaoED
    Try
      msTransacao = sTransacao
      mbPermissaoHistorico = (msTransacao = "CONSHIST")
      mbPermissaoProcAdm = (msTransacao = "CONS-PROC-ADM")
      ' Stored before delegating so the base overload takes its fixed-type branch instead of
      ' building the full company combo.
      moTipoCredenciado = oTipoCredenciado
      Return CarregaForm(tipoPesquisaProfissional)
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Function
#End Region

#Region "Privados"
  ''' <summary>
  ''' Mostra visível a aba correta
  ''' </summary>
  Private Sub MostraAba()
    Try
      With prLista
        ' The same list serves both tabs, so each column's bound property, visibility and domain
        ' table must be reset to match the tab shown.
        If TabPesquisa.SelectedTab.Name.Equals("TabPage1") Then 'Empresa
          .Colunas("Credenciado").DataPropertyName = "'k200CodCliente' - 'k200NomeAbrev'"
          ' Columns that only profissionais have are unbound and hidden for companies.
          .Colunas("Atividade").DataPropertyName = ""
          .Colunas("Identidade").DataPropertyName = ""
          .Colunas("UF").DataPropertyName = ""
          .Colunas("CPF").DataPropertyName = ""
          .Colunas("Situacao").DataPropertyName = "k200Situacao"
          ' The Situacao column uses a different domain table for each tab, so codes are
          ' translated against the right set.
          .Colunas("Situacao").Tabela_Dominio = "TPSITCREDEN"

          .Colunas("Atividade").Visible = False
          .Colunas("Identidade").Visible = False
          .Colunas("UF").Visible = False
          .Colunas("CPF").Visible = False
        Else 'Profissionais
          .Colunas("Credenciado").DataPropertyName = "k205Nome"
          .Colunas("Atividade").DataPropertyName = "tpCreden"
          .Colunas("Identidade").DataPropertyName = "k205DocIdent"
          .Colunas("UF").DataPropertyName = "k205UfDocIdent"
          .Colunas("CPF").DataPropertyName = "k205NroCpf"
          .Colunas("Situacao").DataPropertyName = "status"
          .Colunas("Situacao").Tabela_Dominio = "TPSITPROFIS"

          .Colunas("Identidade").Visible = True
          .Colunas("UF").Visible = True
          .Colunas("CPF").Visible = True

          ' Atividade shows only when all professionals are searched; with enSomenteDespachante
          ' every row has the same type code.
          .Colunas("Atividade").Visible = m_TipoPesqProfis = enTipoPesquisaProfissional.enTodosProfissionais
        End If

        .Refresh()
      End With
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub
#End Region

#Region "GDD"
  ''' <summary>
  ''' Evento da TabControl selected index changed
  ''' </summary>
  Private Sub TabPesquisa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPesquisa.SelectedIndexChanged
    Try
      ' Clearing rows and criteria on a tab switch keeps rows from one service out of a list
      ' rebound to the other's properties.
      prLista.LimpaLista()
      prLista.LimpaCriterios()
      MostraAba()
    Catch ex As Exception
      TrataErro(ex)
    End Try
  End Sub
#End Region

#Region "Diversos"
  ''' <summary>
  ''' Read by MostraAba and AtualizaLista; until CarregaForm assigns it, it holds 0, which matches
  ''' neither enum member.
  ''' </summary>
  Dim m_TipoPesqProfis As enTipoPesquisaProfissional


  ''' <summary>
  ''' Cria instância do form de pesquisa
  ''' </summary>
  Public Sub New()
    MyBase.New()

    'This call is required by the designer.
    InitializeComponent()

    Try
      'Add any initialization after the InitializeComponent() call.
      CCafGen.goEndereco.MontaComboMunicCEP(cmbMunicipioC, "RS", True, True, False)
      CCafGen.goEndereco.MontaComboMunicCEP(cmbMunicipioP, "RS", True, True, False)

      'não vamos fixar na lista o tipo de credenciado, pois os credenciados podem ser empresa ou um profissional

      prLista.SetTrataBD(CCafGen.pTrataBD)
      ' The list is tied to the tab control that holds the search criteria, so LimpaCriterios can
      ' act on it.
      prLista.BarraCriteriosSSTab = TabPesquisa
      ' Binds the columns for the tab selected at construction, before CarregaForm may remove
      ' tabs.
      MostraAba()
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub
#End Region

#Region "Valida Campos"
  ''' <summary>
  ''' Valida os campos do form
  ''' </summary>
  ''' <returns>Retorna True se os campos estiverem válidos</returns>
  Private Function ValidaCampos() As Boolean
    Dim bCampoInformado As Boolean = False

    Try
      If TabPesquisa.SelectedTab.Equals(TabPage1) Then  'Empresas
        ' A municipality counts as a criterion only when an item is selected and its value is not
        ' 0.
        If cmbMunicipioC.SelectedItem IsNot Nothing AndAlso cmbMunicipioC.SelectedValue <> 0 Then
          bCampoInformado = True
        End If

        ' Typed text with no matching list item is rejected rather than ignored, so the search
        ' never silently drops the municipality.
        If cmbMunicipioC.SelectedValue Is Nothing And Not cmbMunicipioC.Text.Trim.Equals("") Then
          MsgBox("Município informado não consta na lista.", MsgBoxStyle.Exclamation)
          cmbMunicipioC.Focus()
          Return False
        End If

        If txtNomeFantasia.Text.Trim <> String.Empty Then
          bCampoInformado = True
        End If

        If txtCodCreden.Text.Trim <> String.Empty Then
          bCampoInformado = True
        End If

        If Not Me.prTipoCredenciado.SelectedItem Is Nothing Then
          If Not Me.prTipoCredenciado.Text.Trim.Equals("") Then
            bCampoInformado = True
          End If
        End If
      Else  'Profissionais
        If cmbMunicipioP.SelectedItem IsNot Nothing AndAlso cmbMunicipioP.SelectedValue <> 0 Then
          bCampoInformado = True
        End If

        If cmbMunicipioP.SelectedValue Is Nothing And Not cmbMunicipioP.Text.Trim.Equals("") Then
          MsgBox("Município informado não consta na lista.", MsgBoxStyle.Exclamation)
          cmbMunicipioP.Focus()
          Return False
        End If

        If txtNome.Text.Trim <> String.Empty Then
          bCampoInformado = True
        End If

        ' Identity and UF must be given together; either one alone fails, and both together count
        ' as one criterion.
        If txtIdentidade.Text.Trim <> String.Empty Or cmbUF.Text.Trim <> String.Empty Then
          If txtIdentidade.Text.Trim = "" Then
            MsgBox("Informe o nº da identidade quando a UF for informada.", MsgBoxStyle.Exclamation)
            txtIdentidade.Focus()
            Return False
          ElseIf cmbUF.Text.Trim = "" Then
            MsgBox("Informe a UF quando o nº da identidade for informado.", MsgBoxStyle.Exclamation)
            cmbUF.Focus()
            Return False
          Else
            bCampoInformado = True
          End If
        End If

        ' The CPF is validated and counted only when the box text differs from this literal;
        ' AtualizaLista uses the same test before sending it.
        If Me.txtCPF.Text <> "   ,   ,   /" Then
          If Not CCafGen.ValidaCPF(Me.txtCPF.Text) Then
            MsgBox("CPF inválido.", MsgBoxStyle.Information)
            Me.txtCPF.Focus()
            Return False
          Else
            bCampoInformado = True
          End If
        End If
      End If

      ' With no criterion on the active tab the search is refused, so the service is never called
      ' with an empty filter.
      If Not bCampoInformado Then
        MsgBox("É obrigatório informar no mínimo um critério de pesquisa", MsgBoxStyle.Exclamation)
      End If

      Return bCampoInformado
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Function
#End Region

#Region "Atualiza lista"
  ''' <summary>
  ''' Atualiza a lista do GDD
  ''' </summary>
  ''' <param name="blnMais"> Continuação do 'mostrar mais'?</param>
  Private Sub AtualizaLista(ByVal blnMais As Boolean)
    Try
      Dim iRegEmp As Integer 'Número do primeiro registro na lista da continuação atual

      ' A continuation moves the offset forward and keeps earlier rows; a new search clears the
      ' list and starts at 0.
      If blnMais Then
        miContinuacao += iQTDCont
        iRegEmp = miContinuacao
      Else
        prLista.LimpaLista()
        miContinuacao = 0
        iRegEmp = 0
      End If

      If TabPesquisa.SelectedTab.Name.Equals("TabPage1") Then 'Empresas
        ' A new service client is built on each call, and session data is applied to it before any
        ' request.
        Dim oWS As New CredenciadoWS.CredenciadoRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("Credenciado"))
        CCafGen.gSubSetaDadosSessao(oWS)

        Dim oEmpresaED As New CredenciadoWS.credenciadoED
        Dim opplst As New CredenciadoWS.propriedadesLista
        opplst.primeiro = miContinuacao
        opplst.quantidade = iQTDCont
        ' A single ascending sort on the client code keeps pages in a stable order, so offsets 0,
        ' 50, 100 don't overlap.
        ReDim opplst.ordenacao(0)
        opplst.ordenacao(0) = New CredenciadoWS.ordem
        opplst.ordenacao(0).propriedade = "k200CodCliente"
        opplst.ordenacao(0).crescente = True

        ' Only filled criteria are set; Specified flags mark which numeric fields the service
        ' should use.
        If cmbMunicipioC.SelectedItem IsNot Nothing AndAlso cmbMunicipioC.SelectedValue <> 0 Then
          oEmpresaED.k200CodMunic = CInt(cmbMunicipioC.SelectedValue)
          oEmpresaED.k200CodMunicSpecified = True
        End If

        If txtCodCreden.Text.Trim <> String.Empty Then
          oEmpresaED.k200CodCliente = txtCodCreden.Text.Trim.ToUpper
        End If

        If txtNomeFantasia.Text.Trim <> String.Empty Then
          oEmpresaED.k200NomeAbrev = txtNomeFantasia.Text.Trim.ToUpper
        End If

        If Not Me.prTipoCredenciado.SelectedItem Is Nothing Then
          If Me.prTipoCredenciado.SelectedItem.CodigoTpCredenciado <> 0 Then
            oEmpresaED.k200TpCreden = CShort(Me.prTipoCredenciado.SelectedItem.CodigoTpCredenciado)
            oEmpresaED.k200TpCredenSpecified = True
          End If
        End If

        ' Runs after the combo check, so a fixed type from CarregaForm replaces whatever the combo
        ' selected.
        If moTipoCredenciado IsNot Nothing Then
          oEmpresaED.k200TpCreden = moTipoCredenciado.CodigoTpCredenciado
          oEmpresaED.k200TpCredenSpecified = True
        End If

        Dim oLista As CredenciadoWS.credenciadoED()
        ' History takes precedence over processo administrativo; with neither flag, the plain
        ' search is used.
        If mbPermissaoHistorico Then
          oLista = oWS.listaPesquisaCredenciadoHistorico(oEmpresaED, opplst)
        ElseIf mbPermissaoProcAdm Then
          oLista = oWS.listaPesquisaCredenciadoProcessoAdministrativo(oEmpresaED, opplst)
        Else
          oLista = oWS.listaPesquisaCredenciado(oEmpresaED, opplst)
        End If

        If oLista IsNot Nothing Then
          For Each EDLRow As CredenciadoWS.credenciadoED In oLista
            prLista.AddElemento(EDLRow, True)

            ' iRegEmp starts at the offset, which equals the rows already listed when each earlier
            ' page was full, so it indexes the row just appended.
            prLista.Item("Municipio", iRegEmp) = CCafGen.goEndereco.DescrMunicCEP(EDLRow.k200CodMunic).NomeMunicipio

            iRegEmp += 1
          Next
          'Desabilita o mostrar mais caso não encontre a quantidade máxima de registros porque já chegou ao fim 
          prLista.BotaoRodapeEnable = (prLista.ContaItens = iQTDCont + miContinuacao)

          If prLista.ContaItens = 0 Then
            prLista.BotaoRodapeEnable = False
            CCafGen.goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
          Else
            prLista.AjustaColunas()
          End If
        Else
          ' When the service returns Nothing, the notice is shown only if the footer button is
          ' already off; on a continuation the button is simply switched off.
          If Not prLista.BotaoRodapeEnable Then
            CCafGen.goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
          End If

          prLista.BotaoRodapeEnable = False
        End If
      Else  'Profissionais
        Dim oWS As New CredenciadoProfissionalWS.CredenciadoProfissionalRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("CredenciadoProfissional"))
        CCafGen.gSubSetaDadosSessao(oWS)

        Dim oProfissionalED As New CredenciadoProfissionalWS.credenciadoProfissionalED
        Dim opplst As New CredenciadoProfissionalWS.propriedadesLista
        opplst.primeiro = miContinuacao
        opplst.quantidade = iQTDCont
        ReDim opplst.ordenacao(0)
        opplst.ordenacao(0) = New CredenciadoProfissionalWS.ordem
        ' Professionals are paged in ascending name order, keeping successive pages consistent.
        opplst.ordenacao(0).propriedade = "k205Nome"
        opplst.ordenacao(0).crescente = True

        If cmbMunicipioP.SelectedItem IsNot Nothing AndAlso cmbMunicipioP.SelectedValue <> 0 Then
          oProfissionalED.k205CodMunic = CInt(cmbMunicipioP.SelectedValue)
          oProfissionalED.k205CodMunicSpecified = True
        End If

        If txtIdentidade.Text.Trim <> String.Empty Then
          oProfissionalED.k205DocIdent = txtIdentidade.Text.Trim
          ' The UF is sent only along with the identity; ValidaCampos already required both.
          oProfissionalED.k205UfDocIdent = cmbUF.Text.ToUpper
        End If

        If txtNome.Text.Trim <> String.Empty Then
          oProfissionalED.k205Nome = txtNome.Text.ToUpper.Trim
        End If

        If Me.txtCPF.Text <> "   ,   ,   /" Then
          oProfissionalED.k205NroCpf = CCafGen.TiraMascaraCPF(Me.txtCPF.Text)
          oProfissionalED.k205NroCpfSpecified = True
        End If

        ' A fixed professional type takes precedence; otherwise the despachante-only mode forces
        ' code 14, and with neither no type filter is sent.
        If moTipoCredenciado IsNot Nothing AndAlso moTipoCredenciado.TipoCredenciado = TipoCredenciadoED.enTipoCredenciado.enProfissional Then
          oProfissionalED.tpCreden = moTipoCredenciado.CodigoTpCredenciado
          oProfissionalED.tpCredenSpecified = True
        ElseIf (Me.m_TipoPesqProfis = enTipoPesquisaProfissional.enSomenteDespachante) Then
          oProfissionalED.tpCreden = 14 '14 Despachante Registrado no Contran
          oProfissionalED.tpCredenSpecified = True
        End If

        Dim oLista() As CredenciadoProfissionalWS.credenciadoProfissionalED = oWS.listaPesquisaCredenciadoProfissional(oProfissionalED, opplst)

        If oLista IsNot Nothing Then
          ' The whole page is added at once, then each row's municipality name is filled by row
          ' index starting at the page offset.
          prLista.AddElemento(oLista, True)

          For Each EDLRow As CredenciadoProfissionalWS.credenciadoProfissionalED In oLista
            prLista.Item("Municipio", iRegEmp) = CCafGen.goEndereco.DescrMunicCEP(EDLRow.k205CodMunic).NomeMunicipio
            iRegEmp += 1
          Next
          ' The footer stays enabled only when this page came back full; for example, 50 rows
          ' enables it and 49 disables it.
          prLista.BotaoRodapeEnable = (oLista.Length = iQTDCont)
          prLista.AjustaColunas()
        Else
          If Not prLista.BotaoRodapeEnable Then
            MsgBox("Nenhum registro encontrado", MsgBoxStyle.Exclamation)
          End If

          prLista.BotaoRodapeEnable = False
        End If
      End If
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub
#End Region

#Region "Demais eventos"
  ''' <summary>
  ''' Evento do duplo clique da lista.
  ''' Retorna os dados do credenciado selecionado.
  ''' </summary>
  Private Sub prLista_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.DoubleClick
    Try
      ' Reuses the OK logic; the literal False argument means the cancel flag is discarded, but
      ' the form still stays open when no single row is selected because Close is not reached.
      Me.prLista_BotaoOKClick(False)
    Catch ex As Exception
      TrataErro(ex)
    End Try
  End Sub
#End Region
End Class
