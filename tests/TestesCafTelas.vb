Imports ZALRIVO
Imports System.Reflection

''' <summary>ZALRIVO's screens from the program's start, on the stand-in CAF services and the CAF database.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TestesCafTelas
    ''' <summary>
    ''' Server shared by every test of the fixture: started once in SobeServidor and stopped in
    ''' DesceServidor.
    ''' </summary>
    Private mServidor As Servidor.ServidorSoap
    ''' <summary>
    ''' Temporary file holding the XML the server answers from. It is deleted only after the server
    ''' stops.
    ''' </summary>
    Private mArquivo As String

    ''' <summary>
    ''' Builds one historicoFiscalizacao element for a fiscalização's data. Year 2009, type 1,
    ''' opening date and the texts are fixed, while nro, seq, destino and item vary. Values are
    ''' joined without escaping, so item must not hold XML special characters. With seq 7 the detail
    ''' test expects the code shown as "2009/000007".
    ''' </summary>
    Private Shared Function Hist(nro As Integer, seq As Integer, destino As Integer, item As String) As String
        Return "<historicoFiscalizacao><nroIntFiscalizacao>" & nro & "</nroIntFiscalizacao><anoCodFisc>2009</anoCodFisc><seqCodFisc>" & seq &
               "</seqCodFisc><codGddTipoFiscalizacao>1</codGddTipoFiscalizacao><codGddTipoDestino>" & destino & "</codGddTipoDestino>" &
               "<dthAbertura>2009-05-04T00:00:00</dthAbertura><descricaoItemFiscalizado>" & item & "</descricaoItemFiscalizado>" &
               "<descricaoNomeGrupo>GRUPO</descricaoNomeGrupo><descricaoCriterio>CRITERIO</descricaoCriterio><descricaoAvaliacao>Regular</descricaoAvaliacao>" &
               "<descricao>texto</descricao></historicoFiscalizacao>"
    End Function

    ''' <summary>
    ''' Writes the CAF data once for the whole fixture and starts the server on it. Tests therefore
    ''' share this data and must not depend on changes other tests make to it.
    ''' </summary>
    <OneTimeSetUp>
    Public Sub SobeServidor()
        Dim muitos As New Text.StringBuilder
        ' Fills the list with 55 type-1 companies, CFC101 to CFC155, all in municipality 4304606.
        ' Together with CFC001 and CFC002 that makes 57 type-1 companies, so a type-1 search fills
        ' one page of 50 and "Mais" brings the other 7.
        For i = 1 To 55
            muitos.Append("<credenciadoED><k200CodCliente>CFC" & (100 + i) & "</k200CodCliente><k200NomeAbrev>CFC NUMERO " & i &
                          "</k200NomeAbrev><k200CodMunic>4304606</k200CodMunic><k200TpCreden>1</k200TpCreden><k200Situacao>1</k200Situacao></credenciadoED>")
        Next
        ' Composite format template for a penalty; {0} takes its description. Every penalty built
        ' from it carries 20090310 and 93000, which the tests expect shown as "10/03/2009
        ' 09:30:00" under pt-BR.
        Dim pen = "<cafPenalidades><cafPenalidadeDescricao>{0}</cafPenalidadeDescricao><k228SamdTrans>20090310</k228SamdTrans><k228HmsTrans>93000</k228HmsTrans>" &
                  "<k228SamdImposic>20090301</k228SamdImposic><k228ValorMulta>0</k228ValorMulta><cafPenalidadeTextoKgid260>motivo</cafPenalidadeTextoKgid260></cafPenalidades>"
        ' GetTempFileName creates an empty file with a unique name; the next statement overwrites
        ' it with the data.
        mArquivo = IO.Path.GetTempFileName()
        ' CFC001 carries the ADVERTENCIA penalty and k200IndRestric; CARLOS PEREIRA (type 14)
        ' carries MULTA. Fiscal 2 has a leave starting 2009-01-01, and fiscal 3 belongs to team 1.
        ' Fiscalizações 10 and 11 are CFC001's; 12 points at the professional through identity, UF
        ' and type 14. dadosCredenciadoED 100 ties the SUSPENSAO penalty to fiscalização 11.
        IO.File.WriteAllText(mArquivo, "<dados><caf>" & muitos.ToString() &
            "<credenciadoED><k200CodCliente>CFC001</k200CodCliente><k200NomeAbrev>AUTO ESCOLA CENTRAL</k200NomeAbrev><k200CodMunic>4314902</k200CodMunic>" &
            "<k200TpCreden>1</k200TpCreden><k200Situacao>1</k200Situacao><k200IndRestric>1</k200IndRestric>" & String.Format(pen, "ADVERTENCIA") & "</credenciadoED>" &
            "<credenciadoED><k200CodCliente>CFC002</k200CodCliente><k200NomeAbrev>AUTO ESCOLA BOM CAMINHO</k200NomeAbrev><k200CodMunic>4305108</k200CodMunic>" &
            "<k200TpCreden>1</k200TpCreden><k200Situacao>1</k200Situacao></credenciadoED>" &
            "<credenciadoED><k200CodCliente>CRVA010</k200CodCliente><k200NomeAbrev>CRVA CANOAS</k200NomeAbrev><k200CodMunic>4304606</k200CodMunic>" &
            "<k200TpCreden>5</k200TpCreden><k200Situacao>2</k200Situacao></credenciadoED>" &
            "<credenciadoProfissionalED><k205Nome>CARLOS PEREIRA</k205Nome><k205DocIdent>1234567890</k205DocIdent><k205UfDocIdent>RS</k205UfDocIdent>" &
            "<k205NroCpf>12345678909</k205NroCpf><k205CodMunic>4314902</k205CodMunic><tpCreden>14</tpCreden><status>1</status>" & String.Format(pen, "MULTA") & "</credenciadoProfissionalED>" &
            "<credenciadoProfissionalED><k205Nome>CARLA DIAS</k205Nome><k205DocIdent>555</k205DocIdent><k205UfDocIdent>SC</k205UfDocIdent>" &
            "<k205NroCpf>11144477735</k205NroCpf><k205CodMunic>4305108</k205CodMunic><tpCreden>2</tpCreden><status>1</status></credenciadoProfissionalED>" &
            "<fiscalED><nroIntFiscal>1</nroIntFiscal><nomeFiscal>PAULO ROCHA</nomeFiscal></fiscalED>" &
            "<fiscalED><nroIntFiscal>2</nroIntFiscal><nomeFiscal>BEATRIZ COSTA</nomeFiscal><afastamentoFiscalList><nroIntFiscal>2</nroIntFiscal>" &
            "<dthInicio>2009-01-01T00:00:00</dthInicio></afastamentoFiscalList></fiscalED>" &
            "<fiscalED><nroIntFiscal>3</nroIntFiscal><nomeFiscal>ANDRE MOURA</nomeFiscal></fiscalED>" &
            "<equipeED><nroIntEquipe>1</nroIntEquipe><equipeFiscal><nroIntEquipe>1</nroIntEquipe><nroIntFiscal>3</nroIntFiscal>" &
            "<dthInicioVigencia>2009-01-01T00:00:00</dthInicioVigencia></equipeFiscal></equipeED>" &
            "<fiscalizacaoED><nroIntFiscalizacao>10</nroIntFiscalizacao><codClienteKgid200>CFC001</codClienteKgid200><codGddSituacaoFiscaliz>2</codGddSituacaoFiscaliz>" &
            Hist(10, 1, 1, "SALA DE AULA") & "</fiscalizacaoED>" &
            "<fiscalizacaoED><nroIntFiscalizacao>11</nroIntFiscalizacao><codClienteKgid200>CFC001</codClienteKgid200><codGddSituacaoFiscaliz>3</codGddSituacaoFiscaliz>" &
            Hist(11, 7, 1, "EXTINTOR") & Hist(11, 7, 2, "VEICULO") & Hist(11, 7, 3, "DOCUMENTO") & "</fiscalizacaoED>" &
            "<fiscalizacaoED><nroIntFiscalizacao>12</nroIntFiscalizacao><docIdentKgid205>1234567890</docIdentKgid205><ufDocIdentKgid205>RS</ufDocIdentKgid205>" &
            "<tpProfisKgid206>14</tpProfisKgid206><codGddSituacaoFiscaliz>1</codGddSituacaoFiscaliz></fiscalizacaoED>" &
            "<dadosCredenciadoED><nroIntDadosCredenciado>100</nroIntDadosCredenciado><nroIntFiscalizacao>11</nroIntFiscalizacao>" &
            "<listaPenalidadeED><descricao>SUSPENSAO</descricao><samdTransKgid228>20091112</samdTransKgid228><hmsTransKgid228>140000</hmsTransKgid228>" &
            "<samdImposicKgid228>20091110</samdImposicKgid228><valorMultaKgid228d>0</valorMultaKgid228d><samdEncvincKgid228>20091201</samdEncvincKgid228>" &
            "<samdValidKgid228d>20091231</samdValidKgid228d><textoKgid260>Suspensão</textoKgid260></listaPenalidadeED></dadosCredenciadoED>" &
            "</caf></dados>")
        ' The port comes from the "CAF" setting the program itself reads, so the program's calls
        ' reach this server.
        mServidor = Servidor.ServidorSoap.Start(New Uri(Configuration.ConfigurationManager.AppSettings("CAF")).Port, mArquivo)
    End Sub

    ''' <summary>
    ''' The server is stopped before its data file is deleted.
    ''' </summary>
    <OneTimeTearDown>
    Public Sub DesceServidor()
        mServidor.Stop()
        IO.File.Delete(mArquivo)
    End Sub

    <SetUp>
    Public Sub Prepara()
        ' pt-BR makes dates and times format as the assertions expect, for example "12/11/2009
        ' 14:00:00".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' Rebuilds the CAF database before each test with one DOMINIO row. It maps
        ' TIPO_FISCALIZACAO 1, the type every Hist entry uses, to "Rotina", which the fiscalização
        ' detail test looks for.
        BancoCafTeste.Recria("INSERT INTO DOMINIO VALUES ('TIPO_FISCALIZACAO', 1, 'Rotina')")
    End Sub

    <TearDown>
    Public Sub Restaura()
        ' Puts back the configured user after every test, because
        ' ChamadaSemUsuarioConectadoEhRecusadaEOProgramaSegue blanks it. Running in TearDown means
        ' a failing test still restores it.
        CCafGen.psUsuario = Configuration.ConfigurationManager.AppSettings("Usuario")
    End Sub

    ''' <summary>
    ''' Searches all descendants by name. It throws if no control has that name, or if the first
    ''' match is not of type T.
    ''' </summary>
    Private Shared Function Controle(Of T As Control)(pai As Control, nome As String) As T
        Return CType(pai.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>
    ''' Looks only at direct child buttons and matches their exact Text; First throws when there is
    ''' none.
    ''' </summary>
    Private Shared Function Botao(lista As Control, texto As String) As Button
        Return lista.Controls.OfType(Of Button)().First(Function(b) b.Text = texto)
    End Function

    ''' <summary>
    ''' The first DataGridView placed directly inside the form's prLista control.
    ''' </summary>
    Private Shared Function Grade(tela As Control) As DataGridView
        Return Controle(Of PRD1LibNET.prLista)(tela, "prLista").Controls.OfType(Of DataGridView)().First()
    End Function

    ''' <summary>"Localizar" on the list, returning the messages it shows.</summary>
    Private Shared Function Localiza(tela As Control) As List(Of String)
        ' Clicks "Localizar" inside prLista and captures the messages raised during the click.
        Return Mensagens.Capturar(Sub() Botao(Controle(Of Control)(tela, "prLista"), "Localizar").PerformClick())
    End Function

    ''' <summary>
    ''' One entry per grid row, in grid order, with each cell value converted by CStr.
    ''' </summary>
    Private Shared Function Coluna(tela As Control, nome As String) As String()
        Return Grade(tela).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nome).Value)).ToArray()
    End Function

    ''' <summary>Clicks the item of the main window's menu.</summary>
    Private Shared Sub Clica(janela As DRALAVO.frmPrincipal, item As String)
        ' The main window is shown before its menu item is clicked.
        janela.Show()
        ' Only the drop-down of the first top-level menu is searched, and the item must match its
        ' Text exactly.
        janela.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).First().DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = item).PerformClick()
    End Sub

    ''' <summary>Runs acao, which opens the search as the program does (CarregaForm, a modal dialog), runs the steps in
    ''' the dialog once it shows, and returns the messages shown after it (the credenciado chosen).</summary>
    Private Shared Function Pesquisa(acao As Action, passos As Action(Of frmPesquisaCredenciado)) As List(Of String)
        ' Carries a failure out of the timer handler, so it can be raised in the test after the
        ' modal dialog has closed.
        Dim erro As Exception = Nothing
        ' A WinForms Timer ticks on the UI thread through the message loop. The modal search
        ' dialog keeps that loop running while acao is blocked. Every 100 ms the handler checks
        ' whether the dialog has appeared.
        Dim relogio As New Timer With {.Interval = 100}
        AddHandler relogio.Tick, Sub()
                                     ' Until the search dialog is visible, the tick does nothing
                                     ' and polling goes on.
                                     Dim tela = Application.OpenForms.OfType(Of frmPesquisaCredenciado).FirstOrDefault(Function(t) t.Visible)
                                     If tela Is Nothing Then Return
                                     ' The timer is stopped before passos runs, so the steps run
                                     ' once even if they pump messages and further ticks arrive.
                                     relogio.Stop()
                                     Try
                                         passos(tela)
                                     Catch ex As Exception
                                         erro = ex
                                     End Try
                                     ' Closes the dialog if the steps left it open, for example
                                     ' after a rejected OK. Otherwise the modal call inside acao
                                     ' would never return.
                                     If tela.Visible Then tela.Close()
                                 End Sub
        relogio.Start()
        Try
            ' Returns only after the dialog has closed, so textos holds what was shown once the
            ' search ended, such as the chosen credenciado.
            Dim textos = Mensagens.Capturar(acao)
            ' A failure inside the dialog's steps becomes a test failure here, with the original
            ' kept as the inner exception.
            If erro IsNot Nothing Then Throw New Exception(erro.Message, erro)
            Return textos
        Finally
            ' Disposed in Finally so a leftover timer cannot tick into later tests.
            relogio.Dispose()
        End Try
    End Function

    ''' <summary>The search of the main window's item.</summary>
    Private Shared Function Pesquisa(item As String, passos As Action(Of frmPesquisaCredenciado)) As List(Of String)
        ' Each search gets its own main window, which is disposed once the dialog has closed.
        Using janela As New DRALAVO.frmPrincipal()
            Return Pesquisa(Sub() Clica(janela, item), passos)
        End Using
    End Function

    <Test>
    Public Sub PesquisaCredenciadoEmpresasPorCadaCriterioEMais()
        Pesquisa("Pesquisa credenciado",
            Sub(tela)
                ' With an empty list, "Mais" shows nothing and loads no rows.
                Assert.That(Mensagens.Capturar(Sub() Botao(Controle(Of Control)(tela, "prLista"), "Mais").PerformClick()), [Is].Empty)
                Assert.That(Grade(tela).Rows.Count, [Is].EqualTo(0))
                ' Localizar with no criterion is refused with a message and runs no search.
                Assert.That(Localiza(tela), [Is].EqualTo({"É obrigatório informar no mínimo um critério de pesquisa"}))
                Dim tipo = Controle(Of PRD1LibNET.prCombo)(tela, "prTipoCredenciado")
                ' Type 14, a professional's type, is not offered in the companies tab.
                Assert.That(tipo.IndexOf("14"), [Is].EqualTo(-1))
                tipo.SelectedIndex = tipo.IndexOf("1")
                Localiza(tela)
                ' The 57 type-1 companies (55 fillers plus CFC001 and CFC002) give a first page of
                ' 50. "Mais" loads the remaining 7 and turns itself off because that page came
                ' back short.
                Assert.That(Grade(tela).Rows.Count, [Is].EqualTo(50))
                Assert.That(Botao(Controle(Of Control)(tela, "prLista"), "Mais").Enabled, [Is].True)
                Botao(Controle(Of Control)(tela, "prLista"), "Mais").PerformClick()
                Assert.That(Grade(tela).Rows.Count, [Is].EqualTo(57))
                Assert.That(Botao(Controle(Of Control)(tela, "prLista"), "Mais").Enabled, [Is].False)
                tipo.SelectedIndex = -1
                ' Municipality 4314902 holds only CFC001, and the code is shown by name as "PORTO
                ' ALEGRE".
                Controle(Of ComboBox)(tela, "cmbMunicipioC").SelectedValue = 4314902
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CFC001 - AUTO ESCOLA CENTRAL"}))
                Assert.That(Coluna(tela, "Municipio"), [Is].EqualTo({"PORTO ALEGRE"}))
                Assert.That(Coluna(tela, "Situacao"), [Is].EqualTo({"Credenciado"}))
                Controle(Of ComboBox)(tela, "cmbMunicipioC").SelectedIndex = -1
                ' Lower-case input still finds the uppercase name. "AUTO ESCOLA CENTRAL" does not
                ' match "auto escola b", so only CFC002 remains.
                Controle(Of Control)(tela, "txtNomeFantasia").Text = "auto escola b"
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CFC002 - AUTO ESCOLA BOM CAMINHO"}))
                Controle(Of Control)(tela, "txtNomeFantasia").Text = ""
                ' CRVA010 (type 5, situação 2) is in the data but this item's search does not
                ' return it. The "em histórico" search in the next test does find it.
                Controle(Of Control)(tela, "txtCodCreden").Text = "crva010"
                Assert.That(Localiza(tela), [Is].EqualTo({"Nenhum registro encontrado"}))
            End Sub)
    End Sub

    <Test>
    Public Sub PesquisaCredenciadoTransacaoEscolheABuscaEOkDevolveOEscolhido()
        Dim escolhido = Pesquisa("Pesquisa credenciado em histórico",
            Sub(tela)
                ' This search offers a single tab, so there is no professionals tab.
                Assert.That(Controle(Of TabControl)(tela, "TabPesquisa").TabPages.Count, [Is].EqualTo(1))
                Controle(Of Control)(tela, "txtCodCreden").Text = "CRVA010"
                Localiza(tela)
                Grade(tela).Rows(0).Selected = True
                Botao(Controle(Of Control)(tela, "prLista"), "OK").PerformClick()
            End Sub)
        Assert.That(escolhido, [Is].EqualTo({"Credenciado: CRVA010 - CRVA CANOAS"}))
        escolhido = Pesquisa("Pesquisa credenciado em processo administrativo",
            Sub(tela)
                Controle(Of Control)(tela, "txtNomeFantasia").Text = "AUTO ESCOLA"
                Localiza(tela)
                ' Both companies have "AUTO ESCOLA" in their names, but this search returns one
                ' row: CFC001, the one with k200IndRestric.
                Assert.That(Grade(tela).Rows.Count, [Is].EqualTo(1))
                Grade(tela).Rows(0).Selected = True
                ' DataGridView has no public way to raise a cell double-click, so the protected
                ' OnCellDoubleClick is invoked by reflection. The double-click chooses the
                ' selected row, just as OK does.
                GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grade(tela), {New DataGridViewCellEventArgs(0, 0)})
            End Sub)
        Assert.That(escolhido, [Is].EqualTo({"Credenciado: CFC001 - AUTO ESCOLA CENTRAL"}))
        escolhido = Pesquisa("Pesquisa credenciado",
            Sub(tela)
                ' OK with no row selected warns and leaves the dialog open. The helper then closes
                ' it without a choice, which is why escolhido ends up empty.
                Assert.That(Mensagens.Capturar(Sub() Botao(Controle(Of Control)(tela, "prLista"), "OK").PerformClick()), [Is].EqualTo({"Selecione um credenciado."}))
                Controle(Of Control)(tela, "txtCodCreden").Text = "CRVA010"
                Assert.That(Localiza(tela), [Is].EqualTo({"Nenhum registro encontrado"}))
            End Sub)
        Assert.That(escolhido, [Is].Empty)
    End Sub

    <Test>
    Public Sub PesquisaCredenciadoProfissionais()
        Dim escolhido = Pesquisa("Pesquisa credenciado",
            Sub(tela)
                ' Tab index 1 is the professionals' search.
                Controle(Of TabControl)(tela, "TabPesquisa").SelectedIndex = 1
                Dim cpf = Controle(Of MaskedTextBox)(tela, "txtCPF"), ident = Controle(Of Control)(tela, "txtIdentidade"), uf = Controle(Of PRD1LibNET.prUF)(tela, "cmbUF")
                ' The CPF check digits do not match, so the search is refused before it runs.
                ' Changing only the last two digits to 09 makes it valid.
                cpf.Text = "12345678900"
                Assert.That(Localiza(tela), [Is].EqualTo({"CPF inválido."}))
                cpf.Text = "12345678909"
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CARLOS PEREIRA"}))
                ' The professional's tpCreden 14 is shown as this activity name.
                Assert.That(Coluna(tela, "Atividade"), [Is].EqualTo({"Despachante de Trânsito"}))
                Assert.That(Coluna(tela, "Municipio"), [Is].EqualTo({"PORTO ALEGRE"}))
                cpf.Text = ""
                ident.Text = "555"
                ' Identity number and UF must be given together; each half alone is refused with
                ' its own message.
                Assert.That(Localiza(tela), [Is].EqualTo({"Informe a UF quando o nº da identidade for informado."}))
                uf.SelectedIndex = uf.IndexOf("SC")
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CARLA DIAS"}))
                ident.Text = ""
                Assert.That(Localiza(tela), [Is].EqualTo({"Informe o nº da identidade quando a UF for informada."}))
                uf.SelectedIndex = -1
                Controle(Of ComboBox)(tela, "cmbMunicipioP").SelectedValue = 4305108
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CARLA DIAS"}))
                Controle(Of ComboBox)(tela, "cmbMunicipioP").SelectedIndex = -1
                Controle(Of Control)(tela, "txtNome").Text = "carl"
                Localiza(tela)
                ' "carl" matches both professionals, and the rows come back in this order.
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CARLA DIAS", "CARLOS PEREIRA"}))
                Grade(tela).ClearSelection()
                ' ClearSelection first, so only row 1 (CARLOS PEREIRA) is selected when OK is
                ' clicked.
                Grade(tela).Rows(1).Selected = True
                Botao(Controle(Of Control)(tela, "prLista"), "OK").PerformClick()
            End Sub)
        Assert.That(escolhido, [Is].EqualTo({"Credenciado: CARLOS PEREIRA"}))
        ' This menu item returns only type-14 professionals, so CARLA DIAS (type 2) is left out
        ' for the same "carl".
        Pesquisa("Pesquisa despachante",
            Sub(tela)
                Controle(Of TabControl)(tela, "TabPesquisa").SelectedIndex = 1
                Controle(Of Control)(tela, "txtNome").Text = "carl"
                Localiza(tela)
                Assert.That(Coluna(tela, "Credenciado"), [Is].EqualTo({"CARLOS PEREIRA"}))
            End Sub)
    End Sub

    ''' <summary>
    ''' Text of the control followed by the texts of all its descendants, separated by "|". It lets
    ''' assertions check what a panel shows without knowing its layout.
    ''' </summary>
    Private Shared Function Textos(c As Control) As String
        Return c.Text & "|" & String.Join("|", c.Controls.Cast(Of Control).Select(Function(f) Textos(f)))
    End Function

    ''' <summary>
    ''' One "type date-time" pair per penalty row, rows joined by ";". The &amp; operator turns a
    ''' Nothing cell into an empty string.
    ''' </summary>
    Private Shared Function Penalidades(historico As Control) As String
        Return String.Join(";", Controle(Of DataGridView)(historico, "dgvPenalidades").Rows.Cast(Of DataGridViewRow).
                           Select(Function(r) r.Cells("tipoPenalidade").Value & " " & r.Cells("dataHora").Value))
    End Function

    ''' <summary>Telas -> Fiscalização, answering its question with the number; returns the messages shown and the
    ''' window opened (Nothing when none).</summary>
    Private Shared Function Fiscalizacao(janela As DRALAVO.frmPrincipal, nro As String, ByRef host As Form) As List(Of String)
        ' Child count before the click; a window counts as opened only if this count grows.
        Dim abertas = janela.MdiChildren.Length
        ' Polls every 50 ms for the modal question asking for the number.
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     ' The question is told apart from an opened "Fiscalização NN"
                                     ' window by its exact title and by having an AcceptButton.
                                     Dim pergunta = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.Text = "Fiscalização" AndAlso f.AcceptButton IsNot Nothing)
                                     If pergunta Is Nothing Then Return
                                     relogio.Stop()
                                     ' The number goes into the question's first TextBox, then its
                                     ' accept button is clicked, as a user would confirm.
                                     pergunta.Controls.OfType(Of TextBox).First().Text = nro
                                     pergunta.AcceptButton.PerformClick()
                                 End Sub
        relogio.Start()
        Try
            Dim textos = Mensagens.Capturar(Sub() Clica(janela, "Fiscalização"))
            ' The newest MDI child is taken as the opened window; host stays Nothing when no new
            ' child appeared, for example for a number that does not exist.
            host = If(janela.MdiChildren.Length > abertas, janela.MdiChildren.Last(), Nothing)
            Return textos
        Finally
            relogio.Dispose()
        End Try
    End Function

    <Test>
    Public Sub FiscalizacaoMostraDestinosPenalidadesEHistorico()
        Using janela As New DRALAVO.frmPrincipal()
            Dim host As Form = Nothing
            ' Opens a fiscalização, expects no messages, and returns the history panel inside the
            ' host's first control. host is updated as a side effect.
            Dim abre = Function(nro As String)
                           Assert.That(Fiscalizacao(janela, nro, host), [Is].Empty)
                           Return host.Controls(0).Controls.OfType(Of frmHistoricoOnline).First()
                       End Function
            Dim historico = abre("11")
            Assert.That(host.Text, [Is].EqualTo("Fiscalização 11"))
            Dim d = Textos(host.Controls(0).Controls.OfType(Of frmDetalhesDestinoFisc).First())
            ' Seq 7 of 2009 is shown as "2009/000007", and type 1 as "Rotina" from the DOMINIO row
            ' added in Prepara.
            Assert.That(d, Does.Contain("2009/000007").And.Contain("Rotina").And.Contain("PENDÊNCIAS").And.Contain("APONTAMENTOS").And.Contain("INFRAÇÕES"))
            ' The detail panel lists only the destinations of fiscalização 11; "SALA DE AULA"
            ' belongs to 10.
            Assert.That(d, Does.Contain("EXTINTOR").And.Contain("VEICULO").And.Contain("DOCUMENTO").And.Not.Contain("SALA DE AULA"))
            ' The SUSPENSAO penalty reaches fiscalização 11 through dadosCredenciadoED, which
            ' points at it. 20091112 and 140000 are shown as "12/11/2009 14:00:00".
            Assert.That(Penalidades(historico), [Is].EqualTo("SUSPENSAO 12/11/2009 14:00:00"))
            Dim h = Textos(historico)
            ' The history shows the credenciado's other fiscalização (10, seq 1) and leaves out
            ' 11's own items.
            Assert.That(h, Does.Contain("2009/000001").And.Contain("SALA DE AULA").And.Not.Contain("EXTINTOR"))
            ' Fiscalização 10 has no dadosCredenciadoED, and it shows CFC001's own ADVERTENCIA.
            ' Fiscalização 12 reaches the professional's MULTA through identity, UF and type 14.
            Assert.That(Penalidades(abre("10")), [Is].EqualTo("ADVERTENCIA 10/03/2009 09:30:00"))
            Assert.That(Penalidades(abre("12")), [Is].EqualTo("MULTA 10/03/2009 09:30:00"))
        End Using
    End Sub

    <Test>
    Public Sub FiscalizacaoInexistenteAvisaEOProgramaSegue()
        Using janela As New DRALAVO.frmPrincipal()
            Dim host As Form = Nothing
            ' An unknown number is reported with a message and no window is opened.
            Assert.That(Fiscalizacao(janela, "999", host), [Is].EqualTo({"Fiscalização não encontrada."}))
            Assert.That(host, [Is].Null)
            ' The same main window still opens an existing fiscalização afterwards.
            Fiscalizacao(janela, "11", host)
            Assert.That(host.Text, [Is].EqualTo("Fiscalização 11"))
        End Using
    End Sub

    <Test>
    Public Sub ChamadaSemUsuarioConectadoEhRecusadaEOProgramaSegue()
        ' Blank user for this test only; Restaura puts the configured one back.
        CCafGen.psUsuario = ""
        Using janela As New DRALAVO.frmPrincipal()
            Dim host As Form = Nothing
            Assert.That(Fiscalizacao(janela, "11", host), [Is].EqualTo({"Usuário não conectado."}))
            Assert.That(host, [Is].Null)
        End Using
    End Sub

    ''' <summary>
    ''' Expects the clicked item to open a new MDI child and takes the last child as that window.
    ''' </summary>
    Private Shared Function Abre(janela As DRALAVO.frmPrincipal, item As String) As Form
        Clica(janela, item)
        Return janela.MdiChildren.Last()
    End Function

    <Test>
    Public Sub SelecionaFiscalConectadoListaOsFiscaisDoServico()
        Using janela As New DRALAVO.frmPrincipal()
            ' Opens the item and reads the names from the first fiscal combo of its
            ' prSelecionaFiscal.
            Dim nomes = Function(item As String) Abre(janela, item).Controls.OfType(Of prSelecionaFiscal).First().cmbFiscal1.Items.Cast(Of FiscalWS.fiscalED).Select(Function(f) f.nomeFiscal).ToArray()
            ' All three fiscais appear, ordered by name.
            Assert.That(nomes("Fiscal"), [Is].EqualTo({"ANDRE MOURA", "BEATRIZ COSTA", "PAULO ROCHA"}))
            ' The blank first entry allows no choice. BEATRIZ COSTA, on leave since 2009-01-01, is
            ' left out.
            Assert.That(nomes("Fiscais disponíveis"), [Is].EqualTo({"", "ANDRE MOURA", "PAULO ROCHA"}))
            ' For a team the blank entry stays too. ANDRE MOURA, already in team 1, is left out
            ' and BEATRIZ COSTA is back.
            Assert.That(nomes("Fiscais disponíveis para equipe"), [Is].EqualTo({"", "BEATRIZ COSTA", "PAULO ROCHA"}))
        End Using
    End Sub

    <Test>
    Public Sub TipoDeCredenciadoListaOsSeteTiposEAvisaAMudanca()
        Using janela As New DRALAVO.frmPrincipal()
            Dim tipo = Abre(janela, "Tipo de credenciado").Controls.OfType(Of prTipoCredenciado).First()
            ' Seven types, listed in this order of codes.
            Assert.That(tipo.cmbTipoCredenciado.Items.Cast(Of TipoCredenciadoED).Select(Function(t) t.CodigoTpCredenciado), [Is].EqualTo({0, 1, 5, 10, 20, 14, 24}))
            Dim avisos = 0
            AddHandler tipo.ComboTextChange, Sub(s, e) avisos += 1
            ' Index 3 is the type with code 10.
            tipo.cmbTipoCredenciado.SelectedIndex = 3
            ' Mono's DropDownList combo raises no TextChanged on a new selection: raised here as .NET does.
            GetType(ComboBox).GetMethod("OnTextChanged", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tipo.cmbTipoCredenciado, {EventArgs.Empty})
            ' The event fires exactly once for the one change.
            Assert.That(avisos, [Is].EqualTo(1))
            ' Index 1 is type 1. "Pesquisar" then opens the search for that type only: a single
            ' tab and a first page of 50. Its first row is CFC001.
            tipo.cmbTipoCredenciado.SelectedIndex = 1
            Dim pesquisar = tipo.Parent.Controls.OfType(Of Button).First(Function(b) b.Text = "Pesquisar")
            Assert.That(Pesquisa(Sub() pesquisar.PerformClick(),
                Sub(tela)
                    Assert.That(Controle(Of TabControl)(tela, "TabPesquisa").TabPages.Count, [Is].EqualTo(1))
                    Localiza(tela)
                    Assert.That(Grade(tela).Rows.Count, [Is].EqualTo(50))
                    Grade(tela).Rows(0).Selected = True
                    Botao(Controle(Of Control)(tela, "prLista"), "OK").PerformClick()
                End Sub), [Is].EqualTo({"Credenciado: CFC001 - AUTO ESCOLA CENTRAL"}))
        End Using
    End Sub

    <Test>
    Public Sub MidiaSalvarValidaEMostraOsArquivosEscolhidos()
        Using janela As New DRALAVO.frmPrincipal()
            Dim midia = CType(Abre(janela, "Mídia"), frmMidiaLista)
            Dim salvar = Function() Mensagens.Capturar(Sub() midia.PrOkCancelarAjuda1.Controls.OfType(Of Button).First(Function(b) b.Text = "Salvar").PerformClick())
            ' Salvar checks the type first.
            Assert.That(salvar(), [Is].EqualTo({"Informe Tipo"}))
            ' Index 2 is the media type named "Documento" in the final message.
            midia.cmbTipoMidia.SelectedIndex = 2
            midia.txtMidia.Text = "/tmp/a.pdf" & vbNewLine & "/tmp/b.pdf" & vbNewLine
            ' After mnuExcluir the list counts as empty, so the next Salvar asks for the media.
            midia.mnuExcluir.PerformClick()
            Assert.That(salvar(), [Is].EqualTo({"Informe Mídia"}))
            midia.txtMidia.Text = "/tmp/a.pdf" & vbNewLine & "/tmp/b.pdf" & vbNewLine
            ' A successful Salvar shows the type followed by the file list exactly as entered,
            ' then closes the form.
            Assert.That(salvar(), [Is].EqualTo({"Mídia: Documento" & vbNewLine & "/tmp/a.pdf" & vbNewLine & "/tmp/b.pdf" & vbNewLine}))
            Assert.That(midia.IsDisposed, [Is].True)
        End Using
    End Sub

End Class
