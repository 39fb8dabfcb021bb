Imports Mono.Data.Sqlite
Imports ZALRIVO

''' <summary>Test helper: the CAF database of the tests (caf-teste.db, from the tests' ConexaoCAF), made anew by the
''' program from its schema, then filled by the test.</summary>
Public Module BancoCafTeste
    ''' <summary>
    ''' Deletes the database file named by the ConexaoCAF setting (read as key=value, value
    ''' trimmed), then runs each command in order on one connection as a non-query. Because the file
    ''' is gone first, each call starts from nothing the previous call or test left behind. A
    ''' failing command throws, and the commands after it are not run.
    ''' </summary>
    Public Sub Recria(ParamArray comandos() As String)
        Dim arquivo = Configuration.ConfigurationManager.AppSettings("ConexaoCAF").Split("="c)(1).Trim()
        If IO.File.Exists(arquivo) Then IO.File.Delete(arquivo)
        Using con As New SqliteConnection(CCafGen.GetStringConexao())
            con.Open()
            For Each comando In comandos
                Using cmd = con.CreateCommand()
                    cmd.CommandText = comando
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub
End Module

''' <summary>The RN classes and screens on the CAF database.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TestesCafBanco

    ''' <summary>
    ''' Runs before each test, so every test gets fresh data. In team 10, fiscal 2 has '2020-01-31'
    ''' in the third column and 1 and 3 have NULL. The tests below expect only ANA and CARLA as team
    ''' 10's current fiscais, and BRUNO only in team 20. TIPO_MIDIA is emptied before its rows are
    ''' inserted, which leaves code 2 unused.
    ''' </summary>
    <SetUp>
    Public Sub Prepara()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        BancoCafTeste.Recria(
            "INSERT INTO CAFFISCAL VALUES (1, 'ANA SOUZA', 100, '11111111111', 'OP1', 'AGENTE', '51999', 'ana@caf'), " &
            "(2, 'BRUNO LIMA', 200, '22222222222', 'OP2', 'AGENTE', NULL, NULL), (3, 'CARLA SOUZA', 300, '33333333333', 'OP1', 'AGENTE', NULL, NULL)",
            "INSERT INTO CAFEQUIPE VALUES (10, 'EQUIPE NORTE', 1, 1), (20, 'EQUIPE SUL', 2, 1)",
            "INSERT INTO CAFEQUIPEFISCAL VALUES (10, 1, NULL), (10, 2, '2020-01-31'), (10, 3, NULL), (20, 2, NULL)",
            "INSERT INTO CAFFISCALIZACAO VALUES (500, 10)",
            "INSERT INTO CAFTIPODENUNCIA VALUES (7, 'Cobrança indevida')",
            "DELETE FROM TIPO_MIDIA", "INSERT INTO TIPO_MIDIA VALUES (1, 'Foto'), (3, 'Som'), (4, 'Texto')")
    End Sub

    ''' <summary>
    ''' Puts back the user from the Usuario setting, because some tests set psUsuario to "" or
    ''' "usuario" and later tests expect the configured user.
    ''' </summary>
    <TearDown>
    Public Sub Restaura()
        CCafGen.psUsuario = Configuration.ConfigurationManager.AppSettings("Usuario")
    End Sub

    ''' <summary>
    ''' The names are sorted before joining, so the assertions do not depend on the order the query
    ''' returns.
    ''' </summary>
    Private Shared Function Nomes(fiscais As IEnumerable(Of FiscalED)) As String
        Return String.Join(",", fiscais.Select(Function(f) f.NomeFiscal).OrderBy(Function(n) n))
    End Function

    ''' <summary>
    ''' Builds a FiscalED filter from the four fields. The first assertion below shows that 0 and ""
    ''' act as "no filter" for their field.
    ''' </summary>
    Private Shared Function Filtro(matricula As Long, operador As String, nome As String, cpf As String) As String
        Return Nomes(New FiscalRN().Lista(New FiscalED With {.NroMatriculaId = matricula, .codOperKSca01 = operador, .NomeFiscal = nome, .CpfFiscal = cpf}))
    End Function

    ''' <summary>
    ''' Each filter is checked alone and then all four together. "SOUZA" gives both SOUZA fiscais,
    ''' so the name matches on part of the text. Matricula 300, operator OP1, "CAR" and Carla's CPF
    ''' together leave only CARLA SOUZA.
    ''' </summary>
    <Test>
    Public Sub FiscalRNListaPorCadaFiltro()
        Assert.That(Filtro(0, "", "", ""), [Is].EqualTo("ANA SOUZA,BRUNO LIMA,CARLA SOUZA"))
        ' A filter that sets only codOperKSca01, with the other fields at their defaults, must
        ' still list all three fiscais.
        Assert.That(Nomes(New FiscalRN().Lista(New FiscalED With {.codOperKSca01 = ""})), [Is].EqualTo("ANA SOUZA,BRUNO LIMA,CARLA SOUZA"))
        Assert.That(Filtro(200, "", "", ""), [Is].EqualTo("BRUNO LIMA"))
        Assert.That(Filtro(0, "OP1", "", ""), [Is].EqualTo("ANA SOUZA,CARLA SOUZA"))
        Assert.That(Filtro(0, "", "SOUZA", ""), [Is].EqualTo("ANA SOUZA,CARLA SOUZA"))
        Assert.That(Filtro(0, "", "", "22222222222"), [Is].EqualTo("BRUNO LIMA"))
        Assert.That(Filtro(300, "OP1", "CAR", "33333333333"), [Is].EqualTo("CARLA SOUZA"))
    End Sub

    ''' <summary>
    ''' An unknown id gives Nothing from Consulta but "" from ConsultaNomeFiscal.
    ''' </summary>
    <Test>
    Public Sub FiscalRNListaConsultaENome()
        Dim todos = New FiscalRN().ListaFiscais()
        Assert.That(Nomes(todos), [Is].EqualTo("ANA SOUZA,BRUNO LIMA,CARLA SOUZA"))
        Assert.That(todos.First(Function(f) f.NroIntFiscal = 2).NroMatriculaId, [Is].EqualTo(200))
        Dim ana = New FiscalRN().Consulta(1)
        Assert.That({ana.NomeFiscal, ana.CpfFiscal, ana.codOperKSca01, ana.siglaClienteKSca01, ana.NroCelular, ana.Email},
                    [Is].EqualTo({"ANA SOUZA", "11111111111", "OP1", "AGENTE", "51999", "ana@caf"}))
        Assert.That(New FiscalRN().Consulta(99), [Is].Null)
        Assert.That(New FiscalRN().ConsultaNomeFiscal(2), [Is].EqualTo("BRUNO LIMA"))
        Assert.That(New FiscalRN().ConsultaNomeFiscal(99), [Is].EqualTo(""))
    End Sub

    ''' <summary>
    ''' Fiscalization 500 belongs to team 10, so it yields the two members with no date, both with
    ''' the configured user and with psUsuario set to "". Fiscalization 501 has no row, so the
    ''' result is empty. After CAFEQUIPEFISCAL is dropped, the error message must name that table.
    ''' </summary>
    <Test>
    Public Sub FiscaisDaFiscalizacaoSaoOsAtuaisDaEquipeConectadoOuNao()
        Assert.That(CCafGen.Logado(), [Is].True)
        Assert.That(Nomes(New FiscalRN().BuscaFiscaisDaFiscalizacao(500)), [Is].EqualTo("ANA SOUZA,CARLA SOUZA"))
        CCafGen.psUsuario = ""
        Assert.That(Nomes(New FiscalRN().BuscaFiscaisDaFiscalizacao(500)), [Is].EqualTo("ANA SOUZA,CARLA SOUZA"))
        Assert.That(New FiscalRN().BuscaFiscaisDaFiscalizacao(501), [Is].Empty)
        CCafGen.psUsuario = "usuario"
        BancoCafTeste.Recria("DROP TABLE CAFEQUIPEFISCAL")
        Assert.That(Assert.Catch(Sub() Call New FiscalRN().BuscaFiscaisDaFiscalizacao(500)).Message, Does.Contain("CAFEQUIPEFISCAL"))
    End Sub

    ''' <summary>
    ''' BuscaNomeFiscaisPorEquipe(10) leaves out BRUNO LIMA by the same date rule.
    ''' ConsultaEquipe(20) returns the row (20, 'EQUIPE SUL', 2, 1) as number, SeqAtu and
    ''' TpSituacao.
    ''' </summary>
    <Test>
    Public Sub EquipeRN()
        Dim rn As New EquipeRN
        Assert.That(rn.ListaEquipes().Select(Function(e) e.NroIntEquipe & " " & e.Descricao), [Is].EqualTo({"10 EQUIPE NORTE", "20 EQUIPE SUL"}))
        Assert.That(Nomes(rn.BuscaNomeFiscaisPorEquipe(10)), [Is].EqualTo("ANA SOUZA,CARLA SOUZA"))
        Assert.That(rn.BuscaNomeEquipe(20), [Is].EqualTo("EQUIPE SUL"))
        Assert.That(rn.BuscaNomeEquipe(99), [Is].EqualTo(""))
        Dim sul = rn.ConsultaEquipe(20)
        Assert.That({sul.NroIntEquipe, sul.SeqAtu, sul.TpSituacao}, [Is].EqualTo({20, 2, 1}))
        Assert.That(rn.ConsultaEquipe(99), [Is].Null)
    End Sub

    ''' <summary>
    ''' Prepara inserts no destination types, so codes 1 to 3 and "Infração" come from the program
    ''' itself. An unknown code gives a record with code 0 rather than Nothing. For media this
    ''' includes code 2, which Prepara left out.
    ''' </summary>
    <Test>
    Public Sub TiposDeDestinoMidiaEDenuncia()
        Assert.That(New GddTipoDestinoRN().Lista().Select(Function(t) t.CodGddTipoDestino), [Is].EqualTo({1, 2, 3}))
        Assert.That(New GddTipoDestinoRN().Consulta(3).Descricao, [Is].EqualTo("Infração"))
        Assert.That(New GddTipoDestinoRN().Consulta(9).CodGddTipoDestino, [Is].EqualTo(0))
        Assert.That(New GddTipoMidiaRN().Lista().Select(Function(t) t.Descricao), [Is].EqualTo({"Foto", "Som", "Texto"}))
        Assert.That(New GddTipoMidiaRN().Consulta(4).Descricao, [Is].EqualTo("Texto"))
        Assert.That(New GddTipoMidiaRN().Consulta(2).CodGddTipoMidia, [Is].EqualTo(0))
        Assert.That(New TipoDenunciaRN().Consulta(7).Descricao, [Is].EqualTo("Cobrança indevida"))
    End Sub

    ''' <summary>Runs "Procurar..." and, in the file dialog it opens, chooses the given files; returns the dialog's
    ''' filter.</summary>
    Private Shared Function Procura(tela As frmMidiaLista, ParamArray arquivos() As String) As String
        ' Reads the form's private OpenFileDialog1 and, through a helper, private fields of
        ' FileDialog under Mono: its form, its file name box and its Open button.
        Dim dialogo = CType(GetType(frmMidiaLista).GetProperty("OpenFileDialog1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(tela), FileDialog)
        Dim campo = Function(nome As String) GetType(FileDialog).GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialogo)
        ' PerformClick on Procurar blocks while the dialog is modal, but the timer still ticks in
        ' that loop. On the first tick that finds the dialog visible, it stops itself, types the
        ' quoted names separated by spaces, and clicks Open.
        Dim relogio As New Timer With {.Interval = 100}
        AddHandler relogio.Tick, Sub()
                                     If Not CType(campo("form"), Form).Visible Then Return
                                     relogio.Stop()
                                     CType(campo("fileNameComboBox"), Control).Text = String.Join(" ", arquivos.Select(Function(a) """" & a & """"))
                                     CType(campo("openSaveButton"), Button).PerformClick()
                                 End Sub
        relogio.Start()
        tela.btnProcurar.PerformClick()
        ' The click has returned by now, so the dialog is closed and the timer can go. The
        ' returned filter tells which media type the dialog was set up for.
        relogio.Dispose()
        Return dialogo.Filter
    End Function

    <Test>
    Public Sub MidiaListaTiposDoBancoProcurarEValidacao()
        Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), "midia-teste")
        IO.Directory.CreateDirectory(pasta)
        ' Each file gets the content "x" so that it exists for the dialog to choose.
        Dim a = IO.Path.Combine(pasta, "a.pdf"), b = IO.Path.Combine(pasta, "b.pdf"), c = IO.Path.Combine(pasta, "c.png"), d = IO.Path.Combine(pasta, "d.mp3")
        For Each f In {a, b, c, d}
            IO.File.WriteAllText(f, "x")
        Next
        Using tela As New frmMidiaLista()
            tela.Show()
            ' The combo lists the TIPO_MIDIA rows from Prepara, in code order.
            Assert.That(tela.cmbTipoMidia.Items.Cast(Of GddTipoMidiaED).Select(Function(t) t.Descricao), [Is].EqualTo({"Foto", "Som", "Texto"}))
            Assert.That(tela.ValidaCampos(), [Is].EqualTo("Informe Tipo"))
            ' With no type chosen, Procurar shows a message box, and Capturar closes it and
            ' returns its text.
            Assert.That(Mensagens.Capturar(Sub() tela.btnProcurar.PerformClick()), [Is].EqualTo({"Selecione o tipo de mídia primeiro"}))
            ' Index 2 is "Texto", so the filter starts with "DOC (*.doc)". With a and b chosen,
            ' txtMidia lists each file followed by a line break.
            tela.cmbTipoMidia.SelectedIndex = 2
            Assert.That(tela.ValidaCampos(), [Is].EqualTo("Informe Mídia"))
            Assert.That(Procura(tela, a, b), Does.StartWith("DOC (*.doc)"))
            Assert.That(tela.txtMidia.Text, [Is].EqualTo(a & vbNewLine & b & vbNewLine))
            Assert.That(tela.ValidaCampos(), [Is].EqualTo(""))
            ' Changing the type clears txtMidia. That is why, after index 1 ("Som") and file d,
            ' the box holds only d.
            tela.cmbTipoMidia.SelectedIndex = 0
            Assert.That(tela.txtMidia.Text, [Is].EqualTo(""))
            Assert.That(Procura(tela, c), Does.StartWith("JPEG"))
            tela.cmbTipoMidia.SelectedIndex = 1
            Assert.That(Procura(tela, d), Does.StartWith("MP3"))
            Assert.That(tela.txtMidia.Text, [Is].EqualTo(d & vbNewLine))
        End Using
    End Sub

    <Test>
    Public Sub SelecionaFiscalDesconectadoListaCAFFISCAL()
        ' With psUsuario "", the screen must list all three CAFFISCAL rows in any order.
        ' PrimeiraLinhaEmBranco adds one item, giving 4.
        CCafGen.psUsuario = ""
        Using sel As New prSelecionaFiscal()
            Assert.That(sel.cmbFiscal1.Items.Cast(Of FiscalED).Select(Function(f) f.NomeFiscal), [Is].EquivalentTo({"ANA SOUZA", "BRUNO LIMA", "CARLA SOUZA"}))
            sel.PrimeiraLinhaEmBranco = True
            Assert.That(sel.cmbFiscal1.Items.Count, [Is].EqualTo(4))
        End Using
    End Sub

End Class
