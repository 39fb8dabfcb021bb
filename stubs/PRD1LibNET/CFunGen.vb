' Stand-in for the PRD1LibNET library (controls and helpers of the CAF client), which can't be had here: the general
' functions (CFunGen) and the municipality lookups (CEndereco), only what ZALRIVO calls.
Imports System.IO
Imports System.Reflection

Public Class CFunGen

    Public Enum enTipo
        [STRING]
    End Enum

    ''' <summary>Shows the error to the user; the caller goes on.</summary>
    Public Shared Sub TrataErro(ByVal ex As Exception)
        MessageBox.Show(ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>Shows a notice, over the given window when there is one.</summary>
    Public Shared Sub Aviso(ByVal mensagem As String, ByVal dono As IWin32Window)
        If dono Is Nothing Then
            MessageBox.Show(mensagem, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(dono, mensagem, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>Copies each readable property of origem into the writable property of the same name of destino.
    ''' Values of another type (such as the same ED of another service) are copied into a new object of the
    ''' destination's type, member by member.</summary>
    Public Shared Sub ClonarObjeto(ByVal destino As Object, ByVal origem As Object)
        If destino Is Nothing OrElse origem Is Nothing Then Exit Sub
        For Each pDestino As PropertyInfo In destino.GetType().GetProperties()
            If Not pDestino.CanWrite OrElse pDestino.GetIndexParameters().Length > 0 Then Continue For
            Dim pOrigem As PropertyInfo = origem.GetType().GetProperty(pDestino.Name)
            If pOrigem Is Nothing OrElse Not pOrigem.CanRead OrElse pOrigem.GetIndexParameters().Length > 0 Then Continue For
            pDestino.SetValue(destino, Converte(pOrigem.GetValue(origem, Nothing), pDestino.PropertyType), Nothing)
        Next
    End Sub

    Private Shared Function Converte(ByVal valor As Object, ByVal tipo As Type) As Object
        If valor Is Nothing OrElse tipo.IsInstanceOfType(valor) Then Return valor
        tipo = If(Nullable.GetUnderlyingType(tipo), tipo)
        If tipo.IsArray Then
            Dim origem As Array = DirectCast(valor, Array)
            Dim copia As Array = Array.CreateInstance(tipo.GetElementType(), origem.Length)
            For i As Integer = 0 To origem.Length - 1
                copia.SetValue(Converte(origem.GetValue(i), tipo.GetElementType()), i)
            Next
            Return copia
        End If
        If tipo.IsEnum Then Return [Enum].Parse(tipo, valor.ToString())
        If tipo.IsClass AndAlso tipo IsNot GetType(String) Then
            Dim novo As Object = Activator.CreateInstance(tipo)
            ClonarObjeto(novo, valor)
            Return novo
        End If
        Return Convert.ChangeType(valor, tipo)
    End Function

End Class

''' <summary>A municipality of municipios.txt.</summary>
Public Class CMunicipio
    Public Property UF As String = ""
    Public Property CodMunicipio As Integer
    Public Property NomeMunicipio As String = ""

    Public ReadOnly Property CodigoNome As String
        Get
            Return CodMunicipio & " - " & NomeMunicipio
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return NomeMunicipio
    End Function
End Class

''' <summary>Municipalities, read from municipios.txt next to this assembly (lines UF;codigo;nome, # comments).</summary>
Public Class CEndereco

    Private Shared moMunicipios As List(Of CMunicipio)

    Private Shared Function Municipios() As List(Of CMunicipio)
        If moMunicipios Is Nothing Then
            Dim arquivo As String = Path.Combine(Path.GetDirectoryName(GetType(CEndereco).Assembly.Location), "municipios.txt")
            Dim lista As New List(Of CMunicipio)
            For Each linha As String In File.ReadAllLines(arquivo)
                Dim campos() As String = linha.Split(";"c)
                If linha.TrimStart().StartsWith("#") OrElse campos.Length < 3 Then Continue For
                lista.Add(New CMunicipio With {.UF = campos(0).Trim(), .CodMunicipio = CInt(campos(1)), .NomeMunicipio = campos(2).Trim()})
            Next
            moMunicipios = lista
        End If
        Return moMunicipios
    End Function

    ''' <summary>Fills the combo with the municipalities of the UF: shows the name (or code and name), SelectedValue
    ''' is the code; optionally a blank first line with code 0 and the names in alphabetical order.</summary>
    Public Shared Sub MontaComboMunicCEP(ByVal combo As ComboBox, ByVal uf As String, ByVal bLinhaEmBranco As Boolean,
                                         ByVal bOrdenar As Boolean, ByVal bMostrarCodigo As Boolean)
        Dim lista As List(Of CMunicipio) = Municipios().FindAll(Function(m) String.Equals(m.UF, uf, StringComparison.OrdinalIgnoreCase))
        If bOrdenar Then lista.Sort(Function(a, b) String.Compare(a.NomeMunicipio, b.NomeMunicipio, StringComparison.CurrentCulture))
        If bLinhaEmBranco Then lista.Insert(0, New CMunicipio With {.UF = uf})
        combo.DataSource = Nothing
        combo.Items.Clear()
        combo.DisplayMember = If(bMostrarCodigo, "CodigoNome", "NomeMunicipio")
        combo.ValueMember = "CodMunicipio"
        combo.DataSource = lista
        combo.SelectedIndex = -1
    End Sub

    ''' <summary>The municipality of that code; one with an empty name when the code is unknown.</summary>
    Public Shared Function DescrMunicCEP(ByVal codMunicipio As Integer) As CMunicipio
        Return If(Municipios().Find(Function(m) m.CodMunicipio = codMunicipio), New CMunicipio With {.CodMunicipio = codMunicipio})
    End Function

End Class
