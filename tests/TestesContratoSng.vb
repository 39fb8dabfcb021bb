Imports System.Configuration
Imports DRALAVO
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.Controls.Listas

''' <summary>The contract jobs from the main window through the stand-in SNG server (run in this process on a data file
''' written here): searches, details, history, certificate and summary.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TestesContratoSng

    ''' <summary>
    ''' Server shared by the whole fixture and started on the data file written in IniciarServidor.
    ''' </summary>
    Private mServidor As Servidor.ServidorSoap
    Private mArquivo As String
    ''' <summary>
    ''' A new main window is created per test and disposed in Terminar.
    ''' </summary>
    Private mPrincipal As frmPrincipal

    ''' <summary>55 contracts of agent 11222333000181 and debtor CPF 12345678909 included on 10/01/2010, one of agent
    ''' 44555666000172 and debtor CNPJ 77888999000110 included on 11/01/2010; contract 1 complete, with two history
    ''' entries.</summary>
    <OneTimeSetUp>
    Public Sub IniciarServidor()
        ' tpRestr cycles 1, 2, 3 from contract 1, and status cycles 2, 3, 1. This gives CTR-1
        ' Arrendamento/Aguarda registro and CTR-2 Reserva de Domínio/Registrado. The chassi is
        ' "9BW" plus 14 digits, e.g. 9BW00000000000002 for i = 2. Only contract 1 gets financing
        ' and address data; for the others the embedded expression is Nothing and adds no
        ' elements.
        Dim contratos = Enumerable.Range(1, 56).Select(
            Function(i) <contratoED>
                            <nroIntContr><%= i %></nroIntContr><placa><%= If(i = 56, "ZZZ9999", "AAA" & (1000 + i)) %></placa>
                            <chassi><%= "9BW" & i.ToString("00000000000000") %></chassi><nroContr><%= "CTR-" & i %></nroContr>
                            <tpRestr><%= (i - 1) Mod 3 + 1 %></tpRestr><status><%= i Mod 3 + 1 %></status>
                            <cnpjAg><%= If(i = 56, 44555666000172, 11222333000181) %></cnpjAg>
                            <cpfCnpjFin><%= If(i = 56, 77888999000110, 12345678909) %></cpfCnpjFin>
                            <dthInc><%= If(i = 56, "11/01/2010", "10/01/2010") %></dthInc><nomeFin>JOAO DA SILVA</nomeFin>
                            <dthContr>20/11/2009</dthContr><nomeAg>BANCO EXEMPLO</nomeAg><codClienteInc>AGENTE</codClienteInc>
                            <codOperadorInc>7</codOperadorInc><ufPlaca>RS</ufPlaca>
                            <%= If(i > 1, Nothing, {<vlrFinanciado>25000</vlrFinanciado>, <txJuroMes>1.5</txJuroMes>, <qtdParc>24</qtdParc>,
                                <dthVcto1parc>20/12/2009</dthVcto1parc>, <ufLibCred>RS</ufLibCred>, <codMunicLibCred>4314902</codMunicLibCred>,
                                <nroGrpCons>G12</nroGrpCons>, <dddAg>51</dddAg>, <dddFin>54</dddFin>,
                                <enderecoAgED><logradouro>Rua da Praia</logradouro><numero>100</numero><municipio>Porto Alegre</municipio></enderecoAgED>,
                                <enderecoFinED><logradouro>Av. Brasil</logradouro><numero>5</numero></enderecoFinED>}) %>
                        </contratoED>)
        ' The index from Select numbers the entries 1 ("I") and 2 ("A"), both of contract 1. The
        ' observation becomes "Obs I" or "Obs A".
        Dim historicos = {"I", "A"}.Select(
            Function(tp, i) <historicoContratoED>
                                <nroIntHistorico><%= i + 1 %></nroIntHistorico><nroIntContrato>1</nroIntContrato><tpOperacao><%= tp %></tpOperacao>
                                <placa>AAA1001</placa><nroContr>CTR-1</nroContr><codClienteInc>AGENTE</codClienteInc><codOperadorInc>7</codOperadorInc>
                                <dthTransInc>2010-01-10T09:30:00</dthTransInc><observacao><%= "Obs " & tp %></observacao><dddAg>51</dddAg><dddFin>54</dddFin>
                                <enderecoAgED><logradouro>Rua da Praia</logradouro></enderecoAgED><enderecoFinED><logradouro>Av. Brasil</logradouro></enderecoFinED>
                            </historicoContratoED>)
        mArquivo = IO.Path.GetTempFileName()
        ' Call is needed because a VB statement cannot begin with an XML literal.
        Call <dados><sng><%= contratos %><%= historicos %></sng></dados>.Save(mArquivo)
        ' The port comes from the "SNG" setting the program itself uses, so its calls reach this
        ' server.
        mServidor = Servidor.ServidorSoap.Start(New Uri(ConfigurationManager.AppSettings("SNG")).Port, mArquivo)
    End Sub

    <OneTimeTearDown>
    Public Sub PararServidor()
        mServidor.Stop()
        IO.File.Delete(mArquivo)
    End Sub

    <SetUp>
    Public Sub Iniciar()
        ' pt-BR makes 25000 show as "25.000,00" and dates as dd/MM/yyyy.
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
    ''' Depth-first search matching on Name or Text; it returns Nothing when nothing matches.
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
    ''' The newest MDI child of type T.
    ''' </summary>
    Private Function Tela(Of T As Form)() As T
        Return mPrincipal.MdiChildren.OfType(Of T).Last()
    End Function

    ''' <summary>
    ''' Opens a new consulta each time, so a test can start a search again from a clean form.
    ''' </summary>
    Private Function Consulta() As frmContratoConsultaRegistro
        mPrincipal.mnuTelas.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = "Consulta registro de contrato").PerformClick()
        Return Tela(Of frmContratoConsultaRegistro)()
    End Function

    ''' <summary>Runs a search by criterion (1 Placa ... 6 Período) with the CNPJ Agente given; the messages shown.</summary>
    Private Shared Function Pesquisar(frm As Form, criterio As Integer, valor As String, Optional agente As String = "") As List(Of String)
        Achar(Of prCombo)(frm, "cboCriterio").Value = criterio
        ' The input used depends on the criterion, at index criterio - 1; 4 (CPF) and 5 (CNPJ)
        ' share prCpfCNPJ.
        Achar(Of Control)(frm, {"prPlaca", "prChassi", "txtNroContrato", "prCpfCNPJ", "prCpfCNPJ", "prDataIni"}(criterio - 1)).Text = valor
        ' Always written, so an empty agente clears a CNPJ left over from an earlier search.
        Achar(Of Control)(frm, "prCnpjAgente").Text = agente
        Return Mensagens.Capturar(Sub() Achar(Of Button)(frm, "Localizar").PerformClick())
    End Function

    Private Shared Function Coluna(frm As Form, nome As String) As String()
        Return Achar(Of DataGridView)(frm).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nome).Value)).ToArray()
    End Function

    ''' <summary>Selects row linha of the form's list and clicks the button titled botao; the messages shown.</summary>
    Private Shared Function Clicar(frm As Form, botao As String, Optional linha As Integer = 0) As List(Of String)
        ' The row must be both current and selected before the button is clicked.
        Dim dgv = Achar(Of DataGridView)(frm)
        dgv.CurrentCell = dgv.Rows(linha).Cells(1)
        dgv.Rows(linha).Selected = True
        Return Mensagens.Capturar(Sub() Achar(Of Button)(frm, botao).PerformClick())
    End Function

    <Test>
    Public Sub CadaCriterioComESemCnpjAgenteAchaOsContratos()
        Dim frm = Consulta()
        Dim resultados As New List(Of String)
        ' Each entry is "criterion value [agent CNPJ]".
        For Each pesquisa In {"1 aaa1001", "2 9BW00000000000002", "3 CTR-3", "4 12345678909", "5 77888999000110", "6 11/01/2010",
                              "1 AAA1001 44555666000172", "5 77888999000110 44555666000172", "4 12345678909 44555666000172"}
            ' The extra space guarantees a third field. For example, "1 aaa1001 " splits into "1",
            ' "aaa1001" and "", which means no agent.
            Dim p = (pesquisa & " ").Split(" "c)
            Dim avisos = Pesquisar(frm, CInt(p(0)), p(1), p(2))
            ' Any messages, then at most the first two contracts found, all joined by commas.
            resultados.Add(String.Join(",", avisos.Concat(Coluna(frm, "colContrato").Take(2))))
        Next
        ' Lower-case "aaa1001" still finds CTR-1. CPF 12345678909 matches 55 contracts, so the
        ' first two are taken. Plate AAA1001 with agent 44555666000172 finds none, because that
        ' agent owns only CTR-56.
        Assert.That(resultados, [Is].EqualTo({"CTR-1", "CTR-2", "CTR-3", "CTR-1,CTR-2", "CTR-56", "CTR-56", "Nenhum contrato encontrado.",
                                              "CTR-56", "Nenhum contrato encontrado."}))
        Pesquisar(frm, 1, "AAA1002")
        Assert.That(Coluna(frm, "colTipoRestricao").Concat(Coluna(frm, "colStatus")), [Is].EqualTo({"Reserva de Domínio", "Registrado"}))
        Pesquisar(frm, 3, "CTR-3")
        Assert.That(Coluna(frm, "colTipoRestricao").Concat(Coluna(frm, "colStatus")), [Is].EqualTo({"Alienação Fiduciária", "Aguarda pagamento"}))
        Pesquisar(frm, 3, "CTR-1")
        Assert.That(Coluna(frm, "colTipoRestricao").Concat(Coluna(frm, "colStatus")), [Is].EqualTo({"Arrendamento", "Aguarda registro"}))
    End Sub

    <Test>
    Public Sub MaisAcrescentaAProximaPaginaEDesligaNaPaginaCurta()
        Dim frm = Consulta()
        Dim mais = Achar(Of Button)(frm, "Mais")
        ' On a list that holds no rows the footer button does nothing.
        Assert.That(Mensagens.Capturar(Sub() mais.PerformClick()), [Is].Empty)
        Assert.That(Coluna(frm, "colContrato"), [Is].Empty)
        ' 55 contracts were included on 10/01/2010: the first page holds 50, and Mais appends the
        ' last 5 and turns off on that short page.
        Pesquisar(frm, 6, "10/01/2010")
        Assert.That(Coluna(frm, "colContrato").Length, [Is].EqualTo(50))
        Assert.That(mais.Enabled, [Is].True)
        Assert.That(Mensagens.Capturar(Sub() mais.PerformClick()), [Is].Empty)
        Assert.That(mais.Enabled, [Is].False)
        ' Skipping 49 leaves the last row of page one (CTR-50) plus the five appended.
        Assert.That(Coluna(frm, "colContrato").Skip(49), [Is].EqualTo({"CTR-50", "CTR-51", "CTR-52", "CTR-53", "CTR-54", "CTR-55"}))
    End Sub

    <Test>
    Public Sub DetalhesMostraOContratoDoServidor()
        Dim frm = Consulta()
        Pesquisar(frm, 1, "AAA1001")
        Assert.That(Clicar(frm, "Detalhes..."), [Is].Empty)
        Dim det = Tela(Of frmContratoManutencao)()
        Dim campos = {"prPlaca", "prChassi", "txtUfPlaca", "txtNroContrato", "prDataContrato", "cboTipoRestricao", "prValorFinanciado",
                      "prValorTaxaJuroMes", "txtQuantidade", "prDataPriParc", "cboUFLibCredito", "cboLibCreditoMunicipio", "txtNroGrupo",
                      "txtNomeAgente", "prDocumentoAgente", "txtDDDAgente", "txtNomeDevedor", "prDocumentoDevedor", "txtDDDDevedor"}
        ' Only contract 1 carries financing and address data. Values appear in pt-BR formatting,
        ' and municipality 4314902 is shown by name.
        Assert.That(campos.Select(Function(c) Achar(Of Control)(det, c).Text),
                    [Is].EqualTo({"AAA1001", "9BW00000000000001", "RS", "CTR-1", "20/11/2009", "Arrendamento", "25.000,00", "1,500", "24",
                                  "20/12/2009", "RS", "PORTO ALEGRE", "G12", "BANCO EXEMPLO", "11222333000181", "51", "JOAO DA SILVA",
                                  "12345678909", "54"}))
        Assert.That(Achar(Of Control)(det, "prEnderecoAgente").Text, Does.StartWith("Rua da Praia, 100"))
        ' A contract the server does not hold: its fault is shown.
        Achar(Of prDataGrid)(frm, "dtgConsultaRegistro").AddElemento(New SngContratoWS.contratoED With {.nroIntContr = 99})
        Assert.That(Clicar(frm, "Detalhes...", 1), [Is].EqualTo({"Contrato 99 não encontrado."}))
    End Sub

    <Test>
    Public Sub HistoricoListaAsOperacoesEDetalhaUmaEntrada()
        Dim frm = Consulta()
        Pesquisar(frm, 1, "AAA1001")
        Clicar(frm, "Histórico")
        Dim hist = Tela(Of frmContratoHistorico)()
        ' Entries 1 and 2 of contract 1 come first, as Inclusão and Alteração.
        Assert.That(Coluna(hist, "colOperacao").Take(2), [Is].EqualTo({"Inclusão", "Alteração"}))
        ' Row 1 is the "A" entry. lblCliente combines codClienteInc and codOperadorInc as "AGENTE
        ' - 7".
        Assert.That(Clicar(hist, "Detalhes...", 1), [Is].Empty)
        Dim det = Tela(Of frmContratoManutencao)()
        Assert.That({"lblOperacao", "lblObsHis", "lblCliente", "prPlaca", "txtDDDAgente", "txtDDDDevedor"}.Select(Function(c) Achar(Of Control)(det, c).Text),
                    [Is].EqualTo({"Alteração", "Obs A", "AGENTE - 7", "AAA1001", "51", "54"}))
    End Sub

    ''' <summary>Issues the document through the form T (Certidão or Súmula) for the contract of that placa: without an
    ''' observation, then with one; returns the messages and the PDF written under PastaTemp.</summary>
    Private Function Emitir(Of T As Form)(placa As String, botao As String, obs As String, prefixo As String) As Tuple(Of List(Of String), String)
        ' The first print has no observation and must only warn. The observation is then filled
        ' in, and a second print must write exactly one new PDF.
        Dim frm = Consulta()
        Pesquisar(frm, 1, placa)
        Clicar(frm, botao)
        Dim emissao = Tela(Of T)()
        Dim imprimir = Achar(Of Button)(emissao, "btnImprimir")
        Dim avisos = Mensagens.Capturar(Sub() imprimir.PerformClick())
        ' Each issuing form names its observation field differently.
        Achar(Of Control)(emissao, If(botao = "Certidão", "prObsCertidao", "prObsSumula")).Text = obs
        Dim r = NovoPdf(prefixo, Function() Mensagens.Capturar(Sub() imprimir.PerformClick()))
        avisos.AddRange(r.Item1)
        Return Tuple.Create(avisos, r.Item2)
    End Function

    ''' <summary>Runs acao, which returns the messages shown, and reads the one new PDF named prefixo… under PastaTemp:
    ''' every issue gets a name of its own, so a viewer holding an earlier one open doesn't block it.</summary>
    Private Function NovoPdf(prefixo As String, acao As Func(Of List(Of String))) As Tuple(Of List(Of String), String)
        ' Files present before the action, so only the file it wrote is picked up afterwards.
        Dim antes = IO.Directory.GetFiles(Modulo.PastaTemp(), prefixo & "*.pdf")
        Dim avisos = acao()
        Dim novos = IO.Directory.GetFiles(Modulo.PastaTemp(), prefixo & "*.pdf").Except(antes).ToArray()
        ' Exactly one new file, so a second PDF written by the same action fails the test.
        Assert.That(novos, Has.Length.EqualTo(1))
        ' The raw bytes are read as text so Does.Contain can look for the PDF header and the
        ' printed words.
        Return Tuple.Create(avisos, Text.Encoding.GetEncoding(28591).GetString(IO.File.ReadAllBytes(novos(0))))
    End Function

    ''' <summary>Process.Start of a .pdf path: under Mono with no desktop opener it fails with "Access denied", after
    ''' the file is written; the form shows that error, and nothing where an opener exists.</summary>
    Private Shared ReadOnly AbrirPdf As String() = {"Access denied"}

    <Test>
    Public Sub CertidaoEscreveOPdfEntraNoHistoricoEReemite()
        Dim r = Emitir(Of frmEmissaoCertidao)("AAA1002", "Certidão", "OBS CERTIDAO", "Certidao")
        ' The first message is the warning from the print without an observation; what follows may
        ' only be the opener's error.
        Assert.That(r.Item1(0), [Is].EqualTo("Observação não informada!"))
        Assert.That(r.Item1.Skip(1), [Is].SubsetOf(AbrirPdf))
        Assert.That(r.Item2, Does.StartWith("%PDF").And.Contains("CERTIDÃO DE REGISTRO DE CONTRATO").And.Contains("OBS CERTIDAO").And.Contains("CTR-2"))
        Dim frm = Consulta()
        Pesquisar(frm, 1, "AAA1002")
        Clicar(frm, "Histórico")
        Dim hist = Tela(Of frmContratoHistorico)()
        ' Issuing the certificate adds one history entry. Contract CTR-2 has no other history in
        ' the data.
        Assert.That(Coluna(hist, "colOperacao"), [Is].EqualTo({"Certidão"}))
        ' Reemitir writes a new PDF, with the same content as the first issue.
        Dim reemitida = NovoPdf("Certidao", Function() Clicar(hist, "Reemitir"))
        Assert.That(reemitida.Item1, [Is].SubsetOf(AbrirPdf))
        Assert.That(reemitida.Item2, [Is].EqualTo(r.Item2))
    End Sub

    <Test>
    Public Sub SumulaEscrevePdfEEntraNoHistorico()
        ' Uses AAA1003, a different contract from the Certidão test, so this history holds only
        ' the Súmula issue.
        Dim r = Emitir(Of frmEmissaoSumula)("AAA1003", "Súmula", "OBS SUMULA", "Sumula")
        Assert.That(r.Item1(0), [Is].EqualTo("Observação não informada!"))
        Assert.That(r.Item1.Skip(1), [Is].SubsetOf(AbrirPdf))
        Assert.That(r.Item2, Does.StartWith("%PDF").And.Contains("SÚMULA DE REGISTRO DE CONTRATO").And.Contains("OBS SUMULA"))
        Dim frm = Consulta()
        Pesquisar(frm, 1, "AAA1003")
        Clicar(frm, "Histórico")
        Assert.That(Coluna(Tela(Of frmContratoHistorico)(), "colOperacao"), [Is].EqualTo({"Súmula"}))
    End Sub

End Class
