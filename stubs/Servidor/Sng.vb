' Stand-in for the SNG server's services (Contrato, HistoricoContrato, CertidaoContrato, SumulaContrato), which can't be
' had here: contracts and their history kept in memory, from the data file's contratoED and historicoContratoED
' elements (the proxies' own classes, so the replies keep their element order). See Programa.vb.
Imports Ctr = DRALAVO.SngContratoWS
Imports Hist = DRALAVO.SngHistoricoWS

Friend Module Sng
    Private mContratos As List(Of Ctr.contratoED)
    Private mHistoricos As List(Of Hist.historicoContratoED)
    Private ReadOnly PtBr As New Globalization.CultureInfo("pt-BR")

    Sub Registra(s As ServidorSoap, dados As XElement)
        mContratos = ServidorSoap.Registros(Of Ctr.contratoED)(dados, "sng", "contratoED")
        mHistoricos = ServidorSoap.Registros(Of Hist.historicoContratoED)(dados, "sng", "historicoContratoED")
        s.Operacao("sng/Contrato/lista", AddressOf ListaContratos)
        s.Operacao("sng/Contrato/consulta", Function(op) {Contrato(CLng(ServidorSoap.Texto(op, "nroIntContrato")))})
        s.Operacao("sng/HistoricoContrato/lista", AddressOf ListaHistoricos)
        s.Operacao("sng/HistoricoContrato/consulta", Function(op) {Historico(CLng(ServidorSoap.Texto(op, "nroIntHistorico")))})
        s.Operacao("sng/CertidaoContrato/geraCertidao", Function(op) {Emite(op, "R")})
        s.Operacao("sng/CertidaoContrato/regeraCertidao", Function(op) {Reemite(CLng(ServidorSoap.Texto(op, "nroIntCertidao")), "R")})
        s.Operacao("sng/SumulaContrato/geraSumula", Function(op) {Emite(op, "S")})
    End Sub

    ''' <summary>Letters and digits only, upper case: "abc-1234" matches "ABC1234".</summary>
    Private Function Chave(s As String) As String
        Return New String((If(s, "")).ToUpperInvariant().Where(AddressOf Char.IsLetterOrDigit).ToArray())
    End Function

    Private Function Data(s As String) As Date?
        Dim d As Date
        If Date.TryParse(s, PtBr, Globalization.DateTimeStyles.None, d) Then Return d.Date
        Return Nothing
    End Function

    Private Function ListaContratos(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of Ctr.contratoED)(op, "contratoPesqED")
        Dim dia = Data(f.dthInc)
        If f.dthInc <> "" AndAlso Not dia.HasValue Then Throw New ArgumentException("Data de inclusão inválida: " & f.dthInc)
        Dim r = mContratos.Where(Function(c) (f.placa = "" OrElse Chave(c.placa) = Chave(f.placa)) AndAlso
                                     (f.chassi = "" OrElse Chave(c.chassi) = Chave(f.chassi)) AndAlso
                                     (f.nroContr = "" OrElse Chave(c.nroContr) = Chave(f.nroContr)) AndAlso
                                     (Not f.cpfCnpjFinSpecified OrElse c.cpfCnpjFin = f.cpfCnpjFin) AndAlso
                                     (Not f.cnpjAgSpecified OrElse c.cnpjAg = f.cnpjAg) AndAlso
                                     (Not dia.HasValue OrElse Nullable.Equals(Data(c.dthInc), dia)))
        Return Pagina(r.OrderBy(Function(c) c.nroIntContr), f)
    End Function

    Private Function Pagina(Of T)(lista As IEnumerable(Of T), f As Object) As IEnumerable(Of Object)
        If f.propLista Is Nothing Then Return lista.Cast(Of Object)()
        Return ServidorSoap.Pagina(lista, f.propLista.inicio, f.propLista.tamanho)
    End Function

    Private Function Contrato(nro As Long) As Ctr.contratoED
        Dim c = mContratos.FirstOrDefault(Function(x) x.nroIntContr = nro)
        If c Is Nothing Then Throw New ArgumentException("Contrato " & nro & " não encontrado.")
        Return c
    End Function

    Private Function ListaHistoricos(op As XElement) As IEnumerable(Of Object)
        Dim f = ServidorSoap.Arg(Of Hist.historicoContratoED)(op, "historicoPesqED")
        Dim r = mHistoricos.Where(Function(h) (Not f.nroIntContratoSpecified OrElse h.nroIntContrato = f.nroIntContrato) AndAlso
                                      (f.placa = "" OrElse Chave(h.placa) = Chave(f.placa)) AndAlso
                                      (f.chassi = "" OrElse Chave(h.chassi) = Chave(f.chassi)))
        Return Pagina(r.OrderBy(Function(h) h.nroIntHistorico), f)
    End Function

    Private Function Historico(nro As Long) As Hist.historicoContratoED
        Dim h = mHistoricos.FirstOrDefault(Function(x) x.nroIntHistorico = nro)
        If h Is Nothing Then Throw New ArgumentException("Histórico " & nro & " não encontrado.")
        Return h
    End Function

    ''' <summary>A history entry of the contract as it stands now, with the operation tp.</summary>
    Private Function NovoHistorico(c As Ctr.contratoED, tp As String, observacao As String) As Hist.historicoContratoED
        Dim h As New Hist.historicoContratoED
        Copia(c, h)
        h.nroIntContrato = c.nroIntContr
        h.nroIntContratoSpecified = True
        h.nroIntHistorico = If(mHistoricos.Count = 0, 0, mHistoricos.Max(Function(x) x.nroIntHistorico)) + 1
        h.nroIntHistoricoSpecified = True
        h.tpOperacao = tp
        h.observacao = observacao
        h.codClienteInc = If(c.codClienteAtu, c.codClienteInc)
        h.dthTransInc = Now
        h.dthTransIncSpecified = True
        mHistoricos.Add(h)
        Return h
    End Function

    ''' <summary>Copies the properties of the same name (dates from text, addresses member by member).</summary>
    Private Sub Copia(origem As Object, destino As Object)
        For Each pd In destino.GetType().GetProperties()
            Dim po = origem.GetType().GetProperty(pd.Name)
            If po Is Nothing OrElse Not pd.CanWrite Then Continue For
            Dim v = po.GetValue(origem, Nothing)
            If v Is Nothing Then Continue For
            If pd.PropertyType.IsAssignableFrom(po.PropertyType) Then
                pd.SetValue(destino, v, Nothing)
            ElseIf pd.PropertyType Is GetType(Date) Then
                Dim d = Data(CStr(v))
                If d.HasValue Then pd.SetValue(destino, d.Value, Nothing)
                Dim marca = destino.GetType().GetProperty(pd.Name & "Specified")
                If marca IsNot Nothing Then marca.SetValue(destino, d.HasValue, Nothing)
            ElseIf pd.PropertyType.IsClass Then
                Dim n = Activator.CreateInstance(pd.PropertyType)
                Copia(v, n)
                pd.SetValue(destino, n, Nothing)
            End If
        Next
    End Sub

    ''' <summary>Certificate ("R") or summary ("S") of the contract: a new document number, its history entry, and the
    ''' PDF built from that entry, in Base64.</summary>
    Private Function Emite(op As XElement, tp As String) As String
        Dim c = Contrato(CLng(ServidorSoap.Texto(op, "nroIntContrato")))
        Dim documentos = mHistoricos.Where(Function(x) x.nroIntDocumentoSpecified).Select(Function(x) x.nroIntDocumento)
        Dim numero = If(documentos.Any(), documentos.Max(), 0) + 1
        Dim h = NovoHistorico(c, tp, ServidorSoap.Texto(op, "observacao"))
        h.nroIntDocumento = numero
        h.nroIntDocumentoSpecified = True
        Return Convert.ToBase64String(Pdf(h))
    End Function

    Private Function Reemite(numero As Long, tp As String) As String
        Dim h = mHistoricos.FirstOrDefault(Function(x) x.tpOperacao = tp AndAlso x.nroIntDocumentoSpecified AndAlso x.nroIntDocumento = numero)
        If h Is Nothing Then Throw New ArgumentException(If(tp = "R", "Certidão ", "Súmula ") & numero & " não encontrada.")
        Return Convert.ToBase64String(Pdf(h))
    End Function

    ''' <summary>A one-page PDF with the entry's data (Helvetica, WinAnsi text).</summary>
    Private Function Pdf(h As Hist.historicoContratoED) As Byte()
        Dim restricoes = {"", "Arrendamento", "Reserva de Domínio", "Alienação Fiduciária"}
        Dim linhas = {If(h.tpOperacao = "R", "CERTIDÃO", "SÚMULA") & " DE REGISTRO DE CONTRATO Nº " & h.nroIntDocumento,
                      "Contrato: " & h.nroContr & "   Data: " & h.dthContr.ToString("dd/MM/yyyy"),
                      "Restrição: " & If(h.tpRestr >= 1 AndAlso h.tpRestr <= 3, restricoes(h.tpRestr), CStr(h.tpRestr)),
                      "Veículo: placa " & h.placa & " " & h.ufPlaca & "   chassi " & h.chassi & "   " & h.descrMarca,
                      "Agente: " & h.nomeAg & "   CNPJ " & h.cnpjAg,
                      "Devedor: " & h.nomeFin & "   CPF/CNPJ " & h.cpfCnpjFin,
                      "Valor financiado: " & h.vlrFinanciado.ToString("N2", PtBr) & " em " & h.qtdParc & " parcelas de " & h.vlrParcela.ToString("N2", PtBr),
                      "Emitida em " & h.dthTransInc.ToString("dd/MM/yyyy HH:mm:ss"),
                      "Observação: " & h.observacao}
        Dim texto = "BT /F1 11 Tf 50 790 Td 16 TL " &
                    String.Join(" ", linhas.Select(Function(l) "(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")) & " ET"
        Dim objetos = {"<< /Type /Catalog /Pages 2 0 R >>",
                       "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
                       "<< /Length " & texto.Length & " >>" & vbLf & "stream" & vbLf & texto & vbLf & "endstream",
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
        Dim pdfTexto As New Text.StringBuilder("%PDF-1.4" & vbLf)
        Dim posicoes As New List(Of Integer)
        For i = 0 To objetos.Length - 1
            posicoes.Add(pdfTexto.Length)
            pdfTexto.Append(i + 1 & " 0 obj" & vbLf & objetos(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = pdfTexto.Length
        pdfTexto.Append("xref" & vbLf & "0 " & objetos.Length + 1 & vbLf & "0000000000 65535 f " & vbLf)
        For Each p In posicoes
            pdfTexto.Append(p.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        pdfTexto.Append("trailer << /Size " & objetos.Length + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        Return Text.Encoding.GetEncoding(28591).GetBytes(pdfTexto.ToString())
    End Function
End Module
