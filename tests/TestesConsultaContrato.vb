Imports System.Configuration
Imports DRALAVO
Imports DRALAVO.SngContratoWS
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.Controls.Listas

''' <summary>"Consulta registro de contrato" from the main window: criteria, validation, menu items and the web pages
''' of "Novo..."/"Editar..." (the searches through the SNG server are in the server's tests).</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TestesConsultaContrato

    ''' <summary>
    ''' A new main window is created in Iniciar and closed and disposed in Terminar, so every test
    ''' starts with no open children.
    ''' </summary>
    Private mPrincipal As frmPrincipal

    <SetUp>
    Public Sub Iniciar()
        ' pt-BR, as the program runs, for the culture-dependent texts.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        mPrincipal = New frmPrincipal()
        mPrincipal.Show()
    End Sub

    <TearDown>
    Public Sub Terminar()
        mPrincipal.Close()
        mPrincipal.Dispose()
    End Sub

    ''' <summary>
    ''' Single throws if the menu item is missing or repeated. The newest form of that type is the
    ''' one just opened.
    ''' </summary>
    Private Function Abrir() As frmContratoConsultaRegistro
        mPrincipal.mnuTelas.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = "Consulta registro de contrato").PerformClick()
        Return mPrincipal.MdiChildren.OfType(Of frmContratoConsultaRegistro).Last()
    End Function

    ''' <summary>
    ''' Depth-first search that matches on the control's Name or its Text, so buttons can be found
    ''' by caption. It returns Nothing when nothing matches, instead of throwing.
    ''' </summary>
    Private Shared Function Achar(Of T As Control)(pai As Control, Optional nome As String = Nothing) As T
        For Each c As Control In pai.Controls
            If TypeOf c Is T AndAlso (nome Is Nothing OrElse c.Name = nome OrElse c.Text = nome) Then Return CType(c, T)
            Dim achado = Achar(Of T)(c, nome)
            If achado IsNot Nothing Then Return achado
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Sets both the current cell and the row selection on row 0, which must exist.
    ''' </summary>
    Private Shared Sub SelecionaPrimeiraLinha(grade As prDataGrid)
        Dim dgv = Achar(Of DataGridView)(grade)
        dgv.CurrentCell = dgv.Rows(0).Cells(1)
        dgv.Rows(0).Selected = True
    End Sub

    <Test>
    Public Sub MenuAbreConsultaComCriteriosColunasEItens()
        Dim frm = Abrir()
        Assert.That(frm.Text, [Is].EqualTo("Consulta Registro de Contrato - RECONET"))
        Dim grade = Achar(Of prDataGrid)(frm)
        Assert.That(Achar(Of prCombo)(grade, "cboCriterio").Visible, [Is].True)
        Assert.That(Achar(Of Control)(grade, "prPlaca").Visible, [Is].True)
        Assert.That(Achar(Of Control)(grade, "prCnpjAgente").Visible, [Is].True)
        Assert.That(Achar(Of DataGridView)(grade).Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText),
                    [Is].EqualTo({"Chassi", "Placa", "CNPJ Agente", "Contrato", "Data Inclusão", "Restrição", "CPF/CNPJ Devedor", "Nome Devedor", "Data Contrato", "Status"}))
        ' The list's item menu holds these items under these titles.
        Assert.That({"mnuPRLObjNovo", "mnuPRLObjEditar", "mnuPRLObjDetalhes", "mnuPRLObjHist", "mnuPRLObjCertEmi", "mnuPRLObjSumulaEmi"}.Select(Function(n) grade.getItemMenu(n).Titulo),
                    [Is].EqualTo({"Novo...", "Editar...", "Detalhes...", "Histórico", "Certidão", "Súmula"}))
    End Sub

    <Test>
    Public Sub CriterioMostraSoASuaEntradaELimpaAsOutras()
        Dim frm = Abrir()
        Dim criterio = Achar(Of prCombo)(frm, "cboCriterio")
        Dim entradas = {"prPlaca", "prChassi", "txtNroContrato", "prCpfCNPJ", "prDataIni"}.Select(Function(n) Achar(Of Control)(frm, n)).ToArray()
        entradas(0).Text = "ABC1234"
        ' Criteria 4 and 5 both use prCpfCNPJ, so values 2 to 6 map to esperado(valor - 2).
        Dim esperado = {"prChassi", "txtNroContrato", "prCpfCNPJ", "prCpfCNPJ", "prDataIni"}
        For valor = 2 To 6
            criterio.Value = valor
            Assert.That(entradas.Where(Function(c) c.Visible).Select(Function(c) c.Name), [Is].EqualTo({esperado(valor - 2)}), "critério " & valor)
        Next
        ' Switching the criterion cleared the plate typed before the loop.
        Assert.That(entradas(0).Text, [Is].Empty)
        ' The loop ends on value 6, yet the CPF/CNPJ field keeps the "CNPJ:" label set for
        ' criterion 5.
        Assert.That(CType(entradas(3), prCPFCNPJ).LabelText, [Is].EqualTo("CNPJ:"))
    End Sub

    <Test>
    Public Sub ClienteCrvaSoTemPlacaEChassi()
        ' The shared MTM object's Cliente is changed for this test and restored in Finally, so
        ' other tests see the original.
        Dim mtm = PRInfraStr.Servidor.FunServ.getMTM
        Dim cliente = mtm.Cliente
        mtm.Cliente = "CRVA-01"
        Try
            Dim criterio = Achar(Of prCombo)(Abrir(), "cboCriterio")
            ' For this client, criterion 3 is refused and the combo is left empty; criterion 2 is
            ' accepted and read back as the string "2".
            criterio.Value = 3
            Assert.That(criterio.Value, [Is].Null)
            criterio.Value = 2
            Assert.That(criterio.Value, [Is].EqualTo("2"))
        Finally
            mtm.Cliente = cliente
        End Try
    End Sub

    <Test>
    Public Sub LocalizarSemCriterioOuSemValorAvisaENaoPesquisa()
        Dim frm = Abrir()
        Dim criterio = Achar(Of prCombo)(frm, "cboCriterio")
        Dim localizar = Achar(Of Button)(frm, "Localizar")
        Dim avisos As New List(Of String)
        ' "" selects no criterion; 1, 4 and 6 select one with its input left empty. Each attempt
        ' only warns.
        For Each valor In {"", "1", "4", "6"}
            criterio.Value = valor
            avisos.AddRange(Mensagens.Capturar(Sub() localizar.PerformClick()))
        Next
        Assert.That(avisos, [Is].EqualTo({"Nenhum critério selecionado!", "Placa não foi informada!", "CPF não foi informado!", "Período não foi informado!"}))
    End Sub

    <Test>
    Public Sub ItensSeguemPermissaoESelecao()
        Dim mtm = PRInfraStr.Servidor.FunServ.getMTM
        ' Removing this transaction takes away the right to History; it is added back in Finally
        ' for the other tests.
        mtm.Transacoes.Remove("SNG/CTR-HIS/")
        Try
            Dim grade = Achar(Of prDataGrid)(Abrir())
            Dim itens = {"mnuPRLObjNovo", "mnuPRLObjEditar", "mnuPRLObjHist", "mnuPRLObjSumulaEmi"}
            Dim habilitados = Function() itens.Select(Function(n) grade.getItemMenu(n).Enabled).ToArray()
            ' With no row selected, only Novo is enabled.
            Assert.That(habilitados(), [Is].EqualTo({True, False, False, False}))
            grade.AddElemento(New contratoED() {New contratoED With {.nroIntContr = 7, .placa = "ABC1234"}})
            SelecionaPrimeiraLinha(grade)
            ' Selecting a row enables Editar and Súmula, while Histórico stays off without the
            ' permission.
            Assert.That(habilitados(), [Is].EqualTo({True, True, False, True}))
        Finally
            mtm.Transacoes.Add("SNG/CTR-HIS/")
        End Try
    End Sub

    <Test>
    Public Sub NovoEEditarAbremAPaginaDoContrato()
        Dim grade = Achar(Of prDataGrid)(Abrir())
        Achar(Of Button)(grade, "Novo...").PerformClick()
        grade.AddElemento(New contratoED() {New contratoED With {.nroIntContr = 42, .placa = "ABC1234"}})
        SelecionaPrimeiraLinha(grade)
        Achar(Of Button)(grade, "Editar...").PerformClick()
        ' Novo opens the page with funcao=I, and Editar opens it with funcao=A plus the selected
        ' contract's nroIntContr (42). The windows are listed in the order they were opened.
        Dim base = ConfigurationManager.AppSettings("SNGWeb") & "Contrato?funcao="
        Assert.That(mPrincipal.MdiChildren.OfType(Of frmWebBrowser).Select(Function(f) f.Endereco),
                    [Is].EqualTo({base & "I", base & "A&nroIntContr=42"}))
    End Sub

End Class
