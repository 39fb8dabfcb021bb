' Stand-in for the CAF server's services (Credenciado, CredenciadoProfissional, DadosCredenciado, Profissional, Fiscal,
' Fiscalizacao), which can't be had here: records kept in memory, from the data file's <caf> section (elements named as
' the proxies' classes: credenciadoED, credenciadoProfissionalED, dadosCredenciadoED, fiscalED, equipeED,
' fiscalizacaoED). See Programa.vb.
Friend Module Caf
    Private mCredenciados As List(Of ZALRIVO.CredenciadoWS.credenciadoED)
    Private mProfissionais As List(Of ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED)
    Private mDadosCredenciados As List(Of ZALRIVO.DadosCredenciadoWS.dadosCredenciadoED)
    Private mFiscais As List(Of ZALRIVO.FiscalWS.fiscalED)
    Private mEquipes As List(Of ZALRIVO.FiscalWS.equipeED)
    Private mFiscalizacoes As List(Of ZALRIVO.FiscalizacaoWS.fiscalizacaoED)

    Sub Registra(s As ServidorSoap, dados As XElement)
        Dim registra As Action(Of String, Func(Of XElement, IEnumerable(Of Object))) = Sub(c, f) s.Operacao(c, ComSessao(f))
        mCredenciados = ServidorSoap.Registros(Of ZALRIVO.CredenciadoWS.credenciadoED)(dados, "caf", "credenciadoED")
        mProfissionais = ServidorSoap.Registros(Of ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED)(dados, "caf", "credenciadoProfissionalED")
        mDadosCredenciados = ServidorSoap.Registros(Of ZALRIVO.DadosCredenciadoWS.dadosCredenciadoED)(dados, "caf", "dadosCredenciadoED")
        mFiscais = ServidorSoap.Registros(Of ZALRIVO.FiscalWS.fiscalED)(dados, "caf", "fiscalED")
        mEquipes = ServidorSoap.Registros(Of ZALRIVO.FiscalWS.equipeED)(dados, "caf", "equipeED")
        mFiscalizacoes = ServidorSoap.Registros(Of ZALRIVO.FiscalizacaoWS.fiscalizacaoED)(dados, "caf", "fiscalizacaoED")
        ' k200Situacao 1: accredited now; k200IndRestric 1: under an administrative process.
        registra("caf/Credenciado/listaPesquisaCredenciado", Function(op) Credenciados(op, Function(c) c.k200Situacao = 1))
        registra("caf/Credenciado/listaPesquisaCredenciadoHistorico", Function(op) Credenciados(op, Function(c) True))
        registra("caf/Credenciado/listaPesquisaCredenciadoProcessoAdministrativo", Function(op) Credenciados(op, Function(c) c.k200IndRestric = 1))
        registra("caf/CredenciadoProfissional/listaPesquisaCredenciadoProfissional", AddressOf Profissionais)
        registra("caf/DadosCredenciado/lista", AddressOf ListaDadosCredenciado)
        registra("caf/DadosCredenciado/consulta", AddressOf ConsultaDadosCredenciado)
        registra("caf/Profissional/listaPenalidadesCredenciado", AddressOf PenalidadesCredenciado)
        registra("caf/Profissional/listaPenalidadesCredenciadoProfissional", AddressOf PenalidadesProfissional)
        registra("caf/Fiscal/lista", Function(op) Fiscais(op, Function(f) True))
        registra("caf/Fiscal/listaFiscaisDisponiveis", Function(op) Fiscais(op, AddressOf SemAfastamento))
        registra("caf/Fiscal/listaFiscaisDisponiveisParaEquipe", Function(op) Fiscais(op, AddressOf SemEquipe))
        registra("caf/Fiscalizacao/consulta", AddressOf ConsultaFiscalizacao)
    End Sub

    ''' <summary>A CAF operation answers only a call that carries the signed-in user: the SOAP header Usuario that
    ''' CCafGen.gSubSetaDadosSessao attaches.</summary>
    Private Function ComSessao(acao As Func(Of XElement, IEnumerable(Of Object))) As Func(Of XElement, IEnumerable(Of Object))
        Return Function(op)
                   Dim cabecalho = op.Parent.Parent.Element(XName.Get("Header", ServidorSoap.Soap))
                   Dim usuario = If(cabecalho Is Nothing, Nothing, cabecalho.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "Usuario"))
                   If usuario Is Nothing OrElse usuario.Value = "" Then Throw New UnauthorizedAccessException("Usuário não conectado.")
                   Return acao(op)
               End Function
    End Function

    Private Function Igual(a As String, b As String) As Boolean
        Return String.Equals(If(a, "").Trim(), If(b, "").Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function Comeca(a As String, b As String) As Boolean
        Return If(a, "").Trim().StartsWith(If(b, "").Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The list ordered as propriedadesLista.ordenacao asks, then its page primeiro/quantidade
    ''' (quantidade 0: all).</summary>
    Private Function Ordena(Of T)(lista As IEnumerable(Of T), p As Object) As IEnumerable(Of Object)
        If p Is Nothing Then Return lista.Cast(Of Object)()
        Dim r As IOrderedEnumerable(Of T) = Nothing
        For Each o In If(p.ordenacao, New Object() {})
            Dim pi = GetType(T).GetProperty(CStr(o.propriedade))
            If pi Is Nothing Then Throw New ArgumentException("Propriedade de ordenação desconhecida: " & o.propriedade)
            Dim chave As Func(Of T, Object) = Function(x) pi.GetValue(x, Nothing)
            Dim crescente As Boolean = o.crescente
            If r Is Nothing Then
                r = If(crescente, lista.OrderBy(chave), lista.OrderByDescending(chave))
            Else
                r = If(crescente, r.ThenBy(chave), r.ThenByDescending(chave))
            End If
        Next
        Return ServidorSoap.Pagina(If(r, lista), p.primeiro, p.quantidade)
    End Function

    Private Function Credenciados(op As XElement, cobre As Func(Of ZALRIVO.CredenciadoWS.credenciadoED, Boolean)) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.CredenciadoWS.credenciadoED)(op, "arg0")
        Dim r = mCredenciados.Where(Function(c) cobre(c) AndAlso
                                        (Not f.k200CodMunicSpecified OrElse c.k200CodMunic = f.k200CodMunic) AndAlso
                                        (f.k200CodCliente = "" OrElse Igual(c.k200CodCliente, f.k200CodCliente)) AndAlso
                                        (f.k200NomeAbrev = "" OrElse Comeca(c.k200NomeAbrev, f.k200NomeAbrev)) AndAlso
                                        (Not f.k200TpCredenSpecified OrElse c.k200TpCreden = f.k200TpCreden))
        Return Ordena(r, ServidorSoap.Arg(Of ZALRIVO.CredenciadoWS.propriedadesLista)(op, "arg1"))
    End Function

    Private Function Profissionais(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED)(op, "arg0")
        Dim r = mProfissionais.Where(Function(c) (Not f.k205CodMunicSpecified OrElse c.k205CodMunic = f.k205CodMunic) AndAlso
                                         (f.k205Nome = "" OrElse Comeca(c.k205Nome, f.k205Nome)) AndAlso
                                         (Not f.k205NroCpfSpecified OrElse c.k205NroCpf = f.k205NroCpf) AndAlso
                                         (f.k205DocIdent = "" OrElse (Igual(c.k205DocIdent, f.k205DocIdent) AndAlso Igual(c.k205UfDocIdent, f.k205UfDocIdent))) AndAlso
                                         (Not f.tpCredenSpecified OrElse c.tpCreden = f.tpCreden))
        Return Ordena(r, ServidorSoap.Arg(Of ZALRIVO.CredenciadoProfissionalWS.propriedadesLista)(op, "arg1"))
    End Function

    Private Function ListaDadosCredenciado(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.DadosCredenciadoWS.dadosCredenciadoED)(op, "arg0")
        Dim r = mDadosCredenciados.Where(Function(d) Not f.nroIntFiscalizacaoSpecified OrElse d.nroIntFiscalizacao = f.nroIntFiscalizacao)
        Return Ordena(r, ServidorSoap.Arg(Of ZALRIVO.DadosCredenciadoWS.propriedadesLista)(op, "arg1"))
    End Function

    Private Function ConsultaDadosCredenciado(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.DadosCredenciadoWS.dadosCredenciadoED)(op, "arg0")
        Dim d = mDadosCredenciados.FirstOrDefault(Function(x) x.nroIntDadosCredenciado = f.nroIntDadosCredenciado)
        If d Is Nothing Then Throw New ArgumentException("Dados do credenciado " & f.nroIntDadosCredenciado & " não encontrados.")
        Return {d}
    End Function

    Private Function PenalidadesCredenciado(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.CredenciadoWS.credenciadoED)(op, "arg0")
        Dim c = mCredenciados.FirstOrDefault(Function(x) Igual(x.k200CodCliente, f.k200CodCliente))
        If c Is Nothing OrElse c.cafPenalidades Is Nothing Then Return {}
        Return c.cafPenalidades
    End Function

    Private Function PenalidadesProfissional(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED)(op, "arg0")
        Dim c = mProfissionais.FirstOrDefault(Function(x) Igual(x.k205DocIdent, f.k205DocIdent) AndAlso Igual(x.k205UfDocIdent, f.k205UfDocIdent))
        If c Is Nothing OrElse c.cafPenalidades Is Nothing Then Return {}
        Return c.cafPenalidades
    End Function

    ''' <summary>Whether a period that started at inicio and ends at fim (open when not given) covers now.</summary>
    Private Function Vigente(inicio As Date, fimDado As Boolean, fim As Date) As Boolean
        Return inicio <= Now AndAlso (Not fimDado OrElse fim >= Now)
    End Function

    Private Function SemAfastamento(f As ZALRIVO.FiscalWS.fiscalED) As Boolean
        Return f.afastamentoFiscalList Is Nothing OrElse
               Not f.afastamentoFiscalList.Any(Function(a) a IsNot Nothing AndAlso Vigente(a.dthInicio, a.dthFimSpecified, a.dthFim))
    End Function

    Private Function SemEquipe(f As ZALRIVO.FiscalWS.fiscalED) As Boolean
        Return Not mEquipes.Any(Function(e) e.equipeFiscal IsNot Nothing AndAlso
                                    e.equipeFiscal.Any(Function(m) m.nroIntFiscal = f.nroIntFiscal AndAlso Vigente(m.dthInicioVigencia, m.dthFinalVigenciaSpecified, m.dthFinalVigencia)))
    End Function

    Private Function Fiscais(op As XElement, cobre As Func(Of ZALRIVO.FiscalWS.fiscalED, Boolean)) As IEnumerable(Of Object)
        Return Ordena(mFiscais.Where(cobre), ServidorSoap.Arg(Of ZALRIVO.FiscalWS.propriedadesLista)(op, "arg1"))
    End Function

    ''' <summary>The inspection, with the history rows of every stored inspection of the same accredited party (its own
    ''' and the earlier ones); none for a number that doesn't exist.</summary>
    Private Function ConsultaFiscalizacao(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of ZALRIVO.FiscalizacaoWS.fiscalizacaoED)(op, "arg0")
        Dim fisc = mFiscalizacoes.FirstOrDefault(Function(x) x.nroIntFiscalizacao = f.nroIntFiscalizacao)
        If fisc Is Nothing Then Return {}
        Dim mesmo = Function(x As ZALRIVO.FiscalizacaoWS.fiscalizacaoED) If(fisc.codClienteKgid200 <> "", Igual(x.codClienteKgid200, fisc.codClienteKgid200),
                                                                         Igual(x.docIdentKgid205, fisc.docIdentKgid205) AndAlso Igual(x.ufDocIdentKgid205, fisc.ufDocIdentKgid205))
        Dim linhas = mFiscalizacoes.Where(mesmo).Where(Function(x) x.historicoFiscalizacao IsNot Nothing).
                         SelectMany(Function(x) x.historicoFiscalizacao).OrderByDescending(Function(h) h.nroIntFiscalizacao = fisc.nroIntFiscalizacao).
                         ThenByDescending(Function(h) h.nroIntFiscalizacao).ToArray()
        Dim resposta = ServidorSoap.Le(Of ZALRIVO.FiscalizacaoWS.fiscalizacaoED)(ServidorSoap.Elemento(fisc, "fiscalizacaoED"))
        resposta.historicoFiscalizacao = linhas
        Return {resposta}
    End Function
End Module
