' Stand-in for the SNG and CAF servers, which can't be had here (see README): a small SOAP 1.1 server on 127.0.0.1 that
' answers the services the program calls from records kept in memory, loaded at start from an XML data file.
' Start: Servidor.exe <porta> <arquivo-de-dados.xml>; addresses http://127.0.0.1:<porta>/sng/<Servico> and /caf/<Servico>.
Module Programa
    Sub Main(args As String())
        ServidorSoap.Start(CInt(args(0)), args(1))
        Console.WriteLine("Servidor em http://127.0.0.1:" & args(0) & "/ com " & args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

''' <summary>The HTTP side (HTTP/1.1 POST on a TcpListener, one request per connection): SOAP envelope in and out, dispatch on the service of the address and the body's root
''' element, a SOAP Fault for every error. The systems (Sng, Caf) register their operations.</summary>
Public Class ServidorSoap
    Public Const Soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private mOuvinte As Sockets.TcpListener
    ''' <summary>"sng/Contrato/lista" -> the operation: takes the request's wrapper element, gives the values of its
    ''' "return" elements.</summary>
    Private ReadOnly mOperacoes As New Dictionary(Of String, Func(Of XElement, IEnumerable(Of Object)))(StringComparer.OrdinalIgnoreCase)

    Public Shared Function Start(porta As Integer, arquivo As String) As ServidorSoap
        Dim s As New ServidorSoap
        Dim dados = XElement.Load(arquivo)
        Sng.Registra(s, dados)
        Caf.Registra(s, dados)
        s.mOuvinte = New Sockets.TcpListener(IPAddress.Loopback, porta)
        s.mOuvinte.Start()
        Dim t As New Threading.Thread(AddressOf s.Atende) With {.IsBackground = True}
        t.Start()
        Return s
    End Function

    Public Sub [Stop]()
        mOuvinte.Stop()
    End Sub

    Friend Sub Operacao(caminho As String, acao As Func(Of XElement, IEnumerable(Of Object)))
        mOperacoes(caminho) = acao
    End Sub

    Private Sub Atende()
        While True
            Dim cliente As Sockets.TcpClient
            Try
                cliente = mOuvinte.AcceptTcpClient()
            Catch
                Exit While
            End Try
            Dim t As New Threading.Thread(Sub() Responde(cliente)) With {.IsBackground = True}
            t.Start()
        End While
    End Sub

    ''' <summary>Answers one HTTP POST on its own connection, then closes it (the operations run one at a time).</summary>
    Private Sub Responde(cliente As Sockets.TcpClient)
        Using cliente
            Dim fluxo = cliente.GetStream()
            Dim caminho = "", tamanho = 0, continuar = False
            Dim linha = LeLinha(fluxo)
            If linha.Split(" "c).Length > 1 Then caminho = linha.Split(" "c)(1)
            Do
                linha = LeLinha(fluxo)
                If linha.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase) Then tamanho = CInt(linha.Substring(15).Trim())
                If linha.Equals("Expect: 100-continue", StringComparison.OrdinalIgnoreCase) Then continuar = True
            Loop While linha <> ""
            ' The client asks leave to send the body (the WCF client does on every call): give it.
            If continuar Then fluxo.Write(Text.Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf), 0, 25)
            Dim pedido(tamanho - 1) As Byte
            Dim lidos = 0
            While lidos < tamanho
                Dim n = fluxo.Read(pedido, lidos, tamanho - lidos)
                If n = 0 Then Exit While
                lidos += n
            End While
            Dim status = "200 OK"
            Dim corpo As XElement
            Try
                Dim op = XDocument.Load(New IO.MemoryStream(pedido, 0, lidos)).Root.Element(XName.Get("Body", Soap)).Elements().First()
                Dim chave = caminho.Split("?"c)(0).Trim("/"c) & "/" & op.Name.LocalName
                If Not mOperacoes.ContainsKey(chave) Then Throw New InvalidOperationException("Operação desconhecida: " & chave)
                Dim retornos As IEnumerable(Of Object)
                SyncLock mOperacoes
                    retornos = mOperacoes(chave)(op).ToList()
                End SyncLock
                corpo = New XElement(XName.Get(op.Name.LocalName & "Response", op.Name.NamespaceName),
                                     retornos.Select(Function(r) Elemento(r, "return")))
            Catch ex As Exception
                status = "500 Internal Server Error"
                Dim erro = If(TypeOf ex Is Reflection.TargetInvocationException, ex.InnerException, ex)
                corpo = New XElement(XName.Get("Fault", Soap),
                                     New XElement("faultcode", "s:Server"), New XElement("faultstring", erro.Message))
            End Try
            Dim envelope As New XElement(XName.Get("Envelope", Soap), New XAttribute(XNamespace.Xmlns + "s", Soap),
                                         New XElement(XName.Get("Body", Soap), corpo))
            Dim bytes = New Text.UTF8Encoding(False).GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
            Dim cabecalho = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                                                         "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            Try
                fluxo.Write(cabecalho, 0, cabecalho.Length)
                fluxo.Write(bytes, 0, bytes.Length)
            Catch
            End Try
        End Using
    End Sub

    ''' <summary>One header line (ASCII, without its CRLF; "" at the blank line or at the end of the stream).</summary>
    Private Shared Function LeLinha(fluxo As IO.Stream) As String
        Dim linha As New Text.StringBuilder
        Do
            Dim b = fluxo.ReadByte()
            If b < 0 OrElse b = 10 Then Exit Do
            If b <> 13 Then linha.Append(ChrW(b))
        Loop
        Return linha.ToString()
    End Function

    Private Shared ReadOnly mSerializadores As New Dictionary(Of String, XmlSerializer)

    Private Shared Function Serializador(tipo As Type, nome As String) As XmlSerializer
        SyncLock mSerializadores
            Dim chave = tipo.FullName & "|" & nome
            If Not mSerializadores.ContainsKey(chave) Then
                mSerializadores(chave) = New XmlSerializer(tipo, New XmlRootAttribute(nome) With {.Namespace = ""})
            End If
            Return mSerializadores(chave)
        End SyncLock
    End Function

    ''' <summary>A value as an unqualified element: text for a plain value, the record's own elements (in the
    ''' order of its class) for a record.</summary>
    Public Shared Function Elemento(valor As Object, nome As String) As XElement
        If valor Is Nothing OrElse TypeOf valor Is String OrElse valor.GetType().IsPrimitive Then
            Return New XElement(nome, valor)
        End If
        Dim doc As New XDocument
        Dim ns As New XmlSerializerNamespaces
        ns.Add("", "")
        Using w = doc.CreateWriter()
            Serializador(valor.GetType(), nome).Serialize(w, valor, ns)
        End Using
        Return doc.Root
    End Function

    ''' <summary>An unqualified element read as a record of type T; its children may come in any order.</summary>
    Public Shared Function Le(Of T)(el As XElement) As T
        If el Is Nothing Then Return Nothing
        Dim copia As New XElement(el.Name.LocalName, el.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), el.Nodes())
        Ordena(copia, GetType(T))
        Using r = copia.CreateReader()
            Return CType(Serializador(GetType(T), el.Name.LocalName).Deserialize(r), T)
        End Using
    End Function

    ''' <summary>The child of the request named nome, read as T (Nothing when absent).</summary>
    Public Shared Function Arg(Of T)(op As XElement, nome As String) As T
        Return Le(Of T)(op.Elements().FirstOrDefault(Function(e) e.Name.LocalName = nome))
    End Function

    ''' <summary>The text of the request's child named nome ("" when absent).</summary>
    Public Shared Function Texto(op As XElement, nome As String) As String
        Dim e = op.Elements().FirstOrDefault(Function(x) x.Name.LocalName = nome)
        Return If(e Is Nothing, "", e.Value)
    End Function

    ''' <summary>Puts the children of el in the order XmlSerializer expects for tipo (base class elements first, then
    ''' by Order), at every level, so data files and requests may list them in any order.</summary>
    Private Shared Sub Ordena(el As XElement, tipo As Type)
        Dim cadeia As New List(Of Type)
        Dim t = tipo
        While t IsNot Nothing AndAlso t IsNot GetType(Object)
            cadeia.Insert(0, t)
            t = t.BaseType
        End While
        Dim chave As New Dictionary(Of String, Tuple(Of Integer, Type))
        For nivel = 0 To cadeia.Count - 1
            For Each p In cadeia(nivel).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                For Each a As XmlElementAttribute In p.GetCustomAttributes(GetType(XmlElementAttribute), False)
                    Dim tp = If(p.PropertyType.IsArray, p.PropertyType.GetElementType(), p.PropertyType)
                    chave(If(String.IsNullOrEmpty(a.ElementName), p.Name, a.ElementName)) = Tuple.Create(nivel * 1000 + a.Order, tp)
                Next
            Next
        Next
        Dim filhos = el.Elements().ToList()
        For Each f In filhos
            If f.HasElements AndAlso chave.ContainsKey(f.Name.LocalName) Then Ordena(f, chave(f.Name.LocalName).Item2)
        Next
        el.Elements().Remove()
        el.Add(filhos.OrderBy(Function(f) If(chave.ContainsKey(f.Name.LocalName), chave(f.Name.LocalName).Item1, Integer.MaxValue)))
    End Sub

    ''' <summary>The records of type T in a section of the data file (sng, caf): its elements named nome.</summary>
    Public Shared Function Registros(Of T)(dados As XElement, secao As String, nome As String) As List(Of T)
        Return dados.Elements(secao).Elements(nome).Select(Function(e) Le(Of T)(e)).ToList()
    End Function

    ''' <summary>The page inicio..inicio+tamanho of a list (tamanho 0: to the end).</summary>
    Public Shared Function Pagina(Of T)(lista As IEnumerable(Of T), inicio As Integer, tamanho As Integer) As IEnumerable(Of Object)
        Dim resto = lista.Skip(Math.Max(inicio, 0))
        Return If(tamanho > 0, resto.Take(tamanho), resto).Cast(Of Object)()
    End Function
End Class
