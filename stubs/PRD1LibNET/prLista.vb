' Stand-in for the PRD1LibNET library (controls and helpers of the CAF client), which can't be had here: the list
' control prLista and its column descriptions, only what ZALRIVO's forms use.
Imports System.Reflection
Imports System.Text.RegularExpressions

Public Enum enBotoesMovimentoItens
    Quadrado
End Enum

Public Enum enLarguraBotoesLaterais
    Padrao
End Enum

Public Enum enOrientacaoImpressao
    Retrato
End Enum

''' <summary>A column of a prLista. DataPropertyName names the element's property shown in it; a text with names in
''' quotes, such as "'a' - 'b'", puts those properties' values in place of the quoted names; "" leaves the column to
''' code (prLista.Item). Tabela_Dominio shows the description of the code instead of the code.</summary>
Public Class ColunaED
    Public Enum enTypeTag
        Nenhum
    End Enum

    Public Enum enTypeColunm
        texto
    End Enum

    Public Property Name As String = ""
    Public Property HeaderText As String = ""
    Public Property DataPropertyName As String = ""
    Public Property Tabela_Dominio As String = ""
    Public Property Mostrar_Codigo_Dominio As Boolean
    Public Property Mascara As String = ""
    Public Property Alinhamento As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft
    Public Property Visible As Boolean = True
    Public Property Width As Integer = 100
    Public Property Ordenavel As Boolean = True
    Public Property [ReadOnly] As Boolean = True
    Public Property ColunaInicial As Integer = -1
    Public Property ColunaFinal As Integer = -1
    Public Property ColunaPai As String = ""
    Public Property Nivel As Integer
    Public Property Historico_PRCombos As String = ""
    Public Property Somatorio As Boolean
    Public Property Tag As enTypeTag
    Public Property [Type] As enTypeColunm

    Public Property ReadOnly_ As Boolean
        Get
            Return [ReadOnly]
        End Get
        Set(ByVal value As Boolean)
            [ReadOnly] = value
        End Set
    End Property
End Class

Public Class ColunasED
    Inherits List(Of ColunaED)

    Default Public Overloads ReadOnly Property Item(ByVal nome As String) As ColunaED
        Get
            Dim coluna As ColunaED = Find(Function(c) String.Equals(c.Name, nome, StringComparison.OrdinalIgnoreCase))
            If coluna Is Nothing Then Throw New ArgumentException("Coluna inexistente: " & nome)
            Return coluna
        End Get
    End Property
End Class

''' <summary>List of elements (one row per element) under a criteria area, with the buttons Localizar and Limpar
''' beside the criteria, OK and Fechar beside the list, the footer button below it and a status line with the count.
''' </summary>
Public Class prLista
    Inherits UserControl

    ''' <summary>OK: the dialog is closed afterwards unless a handler sets bCancelaUnloadAutomatico.</summary>
    Public Event BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean)
    ''' <summary>Raised with "btnRodape" by the footer button, while the list holds rows.</summary>
    Public Event MenuClick(ByRef texto As String)
    Public Event BotaoLocalizarEnvia()

    Private WithEvents grid As New DataGridView With {.AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
        .ReadOnly = True, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Private WithEvents btnLocalizar As New Button With {.Text = "Localizar"}
    Private WithEvents btnLimpar As New Button With {.Text = "Limpar"}
    Private WithEvents btnOK As New Button With {.Text = "OK"}
    Private WithEvents btnFechar As New Button With {.Text = "Fechar"}
    Private WithEvents btnRodape As New Button With {.Text = "Mais"}
    Private ReadOnly lblStatus As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
    Private moTrataBD As PRD1LibC.GDDtrataBD
    Private mbRodapeEnable As Boolean = True
    Private msInfoStatus As String = ""

    Public ReadOnly Property Colunas As New ColunasED
    Public Property BarraCriteriosSSTab As Control
    Public Property TemCriterios As Boolean = True
    Public Property AlturaCriterio As Integer
    Public Property BarraStatus As Boolean = True
    Public Property BotoesLaterais As Boolean = True
    Public Property BotoesFecharAjuda As Boolean = True
    Public Property Dialogo As Boolean
    Public Property ExecutaEventoMenuClick As Boolean = True
    Public Property LinhaColunaBaseZERO As Boolean
    Public Property ContadorSingular As String = "item listado"
    Public Property ContadorPlural As String = "itens listados"
    Public Property BotaoLocalizarDefault As Boolean
    Public Property BotaoLocalizarEnable As Boolean = True
    Public Property BotaoLocalizarVisible As Boolean = True
    Public Property BotaoLimparVisible As Boolean = True
    Public Property BotaoRodapeVisible As Boolean = True
    ' Kept for the designer; this stand-in has no such buttons, printing, totals nor item moving.
    Public Property BarraCriteriosInfoMsg As String
    Public Property BotaoNovoAlturaBotao As Integer
    Public Property BotaoNovoGerarBotao As Boolean
    Public Property BotaoNovoTitulo As String
    Public Property BotaoNovoToolTip As String
    Public Property BotaoNovoVisible As Boolean
    Public Property BotaoEditarAlturaBotao As Integer
    Public Property BotaoEditarGerarBotao As Boolean
    Public Property BotaoEditarTitulo As String
    Public Property BotaoEditarToolTip As String
    Public Property BotaoEditarVisible As Boolean
    Public Property BotaoExcluirAlturaBotao As Integer
    Public Property BotaoExcluirGerarBotao As Boolean
    Public Property BotaoExcluirTitulo As String
    Public Property BotaoExcluirToolTip As String
    Public Property BotaoExcluirVisible As Boolean
    Public Property BotaoDetalhesAlturaBotao As Integer
    Public Property BotaoDetalhesGerarBotao As Boolean
    Public Property BotaoDetalhesTitulo As String
    Public Property BotaoDetalhesToolTip As String
    Public Property BotaoDetalhesVisible As Boolean
    Public Property BotaoImprimirEnable As Boolean
    Public Property BotaoImprimirText As String
    Public Property BotaoImprimirVisible As Boolean
    Public Property BotaoMovBaixo As Boolean
    Public Property BotaoMovCima As Boolean
    Public Property BotoesMovimentoItens As enBotoesMovimentoItens
    Public Property LaguraBotoesLaterais As enLarguraBotoesLaterais
    Public Property OrientacaoImpressao As enOrientacaoImpressao
    Public Property CabecalhoMultiLinha As Boolean
    Public Property CabecalhoTituloImpressao As String
    Public Property TotalizacaoAtiva As Boolean

    Public Sub New()
        Controls.AddRange(New Control() {grid, btnLocalizar, btnLimpar, btnOK, btnFechar, btnRodape, lblStatus})
        AtualizaStatus()
    End Sub

#Region "Propriedades"
    Public Property BotaoLocalizarText As String
        Get
            Return btnLocalizar.Text
        End Get
        Set(ByVal value As String)
            btnLocalizar.Text = value
        End Set
    End Property

    Public Property BotaoRodapeText As String
        Get
            Return btnRodape.Text
        End Get
        Set(ByVal value As String)
            btnRodape.Text = value
        End Set
    End Property

    Public Property BotaoRodapeEnable As Boolean
        Get
            Return mbRodapeEnable
        End Get
        Set(ByVal value As Boolean)
            mbRodapeEnable = value
            btnRodape.Enabled = value
        End Set
    End Property

    Public Property InfoStatus As String
        Get
            Return msInfoStatus
        End Get
        Set(ByVal value As String)
            msInfoStatus = value
            AtualizaStatus()
        End Set
    End Property

    Public Property MultiSelect As Boolean
        Get
            Return grid.MultiSelect
        End Get
        Set(ByVal value As Boolean)
            grid.MultiSelect = value
        End Set
    End Property

    Public Property PermitirInclusaoLinhasPeloUsuario As Boolean
        Get
            Return grid.AllowUserToAddRows
        End Get
        Set(ByVal value As Boolean)
            grid.AllowUserToAddRows = value
        End Set
    End Property

    Public Property PermitirExclusaoLinhasPeloUsuario As Boolean
        Get
            Return grid.AllowUserToDeleteRows
        End Get
        Set(ByVal value As Boolean)
            grid.AllowUserToDeleteRows = value
        End Set
    End Property

    Public ReadOnly Property ContaItens As Integer
        Get
            Return grid.Rows.Count
        End Get
    End Property

    Public ReadOnly Property LinhasSelecionadas As DataGridViewSelectedRowCollection
        Get
            Return grid.SelectedRows
        End Get
    End Property

    ''' <summary>The element of the selected row (Nothing when none); setting it selects that element's row.</summary>
    Public Property ItemEDSelecionado As Object
        Get
            Return If(grid.SelectedRows.Count > 0, grid.SelectedRows(0).Tag, Nothing)
        End Get
        Set(ByVal value As Object)
            grid.ClearSelection()
            For Each linha As DataGridViewRow In grid.Rows
                If value IsNot Nothing AndAlso linha.Tag Is value Then linha.Selected = True
            Next
        End Set
    End Property

    ''' <summary>A cell, by column name and row (counted from 0 when LinhaColunaBaseZERO, else from 1).</summary>
    Public Property Item(ByVal coluna As String, ByVal linha As Integer) As Object
        Get
            Return grid.Rows(IndiceLinha(linha)).Cells(coluna).Value
        End Get
        Set(ByVal value As Object)
            SincronizaColunas()
            grid.Rows(IndiceLinha(linha)).Cells(coluna).Value = value
        End Set
    End Property
#End Region

#Region "Métodos"
    Public Sub SetTrataBD(ByVal trataBD As PRD1LibC.GDDtrataBD)
        moTrataBD = trataBD
    End Sub

    ''' <summary>Adds one row per element (an array or list adds one per item); bAtualizaStatus updates the count.
    ''' </summary>
    Public Sub AddElemento(ByVal elemento As Object, ByVal bAtualizaStatus As Boolean)
        SincronizaColunas()
        If TypeOf elemento Is IEnumerable AndAlso Not TypeOf elemento Is String Then
            For Each item As Object In DirectCast(elemento, IEnumerable)
                AdicionaLinha(item)
            Next
        Else
            AdicionaLinha(elemento)
        End If
        If bAtualizaStatus Then AtualizaStatus()
    End Sub

    ''' <summary>Empties the list and turns the footer button off.</summary>
    Public Sub LimpaLista()
        grid.Rows.Clear()
        BotaoRodapeEnable = False
        AtualizaStatus()
    End Sub

    ''' <summary>Clears the text boxes and combos of the criteria (BarraCriteriosSSTab).</summary>
    Public Sub LimpaCriterios()
        If BarraCriteriosSSTab IsNot Nothing Then LimpaControles(BarraCriteriosSSTab)
    End Sub

    Public Sub AjustaColunas()
        grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub

    ''' <summary>Applies the columns' changes (visibility, titles, DataPropertyName) and refills their cells.</summary>
    Public Overrides Sub Refresh()
        SincronizaColunas()
        For Each linha As DataGridViewRow In grid.Rows
            PreencheLinha(linha)
        Next
        MyBase.Refresh()
    End Sub
#End Region

#Region "Privados"
    Private Function IndiceLinha(ByVal linha As Integer) As Integer
        Return If(LinhaColunaBaseZERO, linha, linha - 1)
    End Function

    Private Sub SincronizaColunas()
        For Each coluna As ColunaED In Colunas
            Dim col As DataGridViewColumn = grid.Columns(coluna.Name)
            If col Is Nothing Then
                col = New DataGridViewTextBoxColumn With {.Name = coluna.Name, .Width = coluna.Width}
                grid.Columns.Add(col)
            End If
            col.HeaderText = coluna.HeaderText
            col.Visible = coluna.Visible
            col.ReadOnly = coluna.ReadOnly
            col.SortMode = If(coluna.Ordenavel, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            col.DefaultCellStyle.Alignment = coluna.Alinhamento
        Next
    End Sub

    Private Sub AdicionaLinha(ByVal elemento As Object)
        Dim linha As DataGridViewRow = grid.Rows(grid.Rows.Add())
        linha.Tag = elemento
        PreencheLinha(linha)
    End Sub

    Private Sub PreencheLinha(ByVal linha As DataGridViewRow)
        For Each coluna As ColunaED In Colunas
            If Not String.IsNullOrEmpty(coluna.DataPropertyName) Then linha.Cells(coluna.Name).Value = ValorCelula(coluna, linha.Tag)
        Next
    End Sub

    Private Function ValorCelula(ByVal coluna As ColunaED, ByVal elemento As Object) As String
        If elemento Is Nothing Then Return ""
        If coluna.DataPropertyName.Contains("'") Then
            Return Regex.Replace(coluna.DataPropertyName, "'([^']*)'", Function(m) Formata(coluna, LePropriedade(elemento, m.Groups(1).Value)))
        End If
        Return Formata(coluna, LePropriedade(elemento, coluna.DataPropertyName))
    End Function

    Private Shared Function LePropriedade(ByVal elemento As Object, ByVal nome As String) As Object
        Dim p As PropertyInfo = elemento.GetType().GetProperty(nome, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Return If(p Is Nothing, Nothing, p.GetValue(elemento, Nothing))
    End Function

    Private Function Formata(ByVal coluna As ColunaED, ByVal valor As Object) As String
        If valor Is Nothing Then Return ""
        If coluna.Tabela_Dominio <> "" AndAlso moTrataBD IsNot Nothing Then
            Dim descricao As String = moTrataBD.DescrDominio(coluna.Tabela_Dominio, valor)
            Return If(coluna.Mostrar_Codigo_Dominio, valor.ToString() & " - " & descricao, descricao)
        End If
        If coluna.Mascara <> "" AndAlso IsNumeric(valor) AndAlso Not TypeOf valor Is String Then Return CDec(valor).ToString(coluna.Mascara)
        Return valor.ToString()
    End Function

    Private Shared Sub LimpaControles(ByVal pai As Control)
        For Each c As Control In pai.Controls
            If TypeOf c Is TextBoxBase Then
                c.Text = ""
            ElseIf TypeOf c Is ComboBox Then
                Dim cmb As ComboBox = DirectCast(c, ComboBox)
                cmb.SelectedIndex = -1
                If cmb.DropDownStyle <> ComboBoxStyle.DropDownList Then cmb.Text = ""
            Else
                LimpaControles(c)
            End If
        Next
    End Sub

    Private Sub AtualizaStatus()
        Dim n As Integer = grid.Rows.Count
        lblStatus.Text = n & " " & If(n = 1, ContadorSingular, ContadorPlural) & If(msInfoStatus <> "", " - " & msInfoStatus, "")
    End Sub

    Private Sub FechaForm()
        Dim f As Form = FindForm()
        If f IsNot Nothing AndAlso Not f.IsDisposed AndAlso f.Visible Then f.Close()
    End Sub
#End Region

#Region "Eventos"
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        SincronizaColunas()
        btnLocalizar.Visible = BotaoLocalizarVisible
        btnLocalizar.Enabled = BotaoLocalizarEnable
        btnLimpar.Visible = BotaoLimparVisible
        btnOK.Visible = Dialogo
        btnFechar.Visible = BotoesFecharAjuda
        btnRodape.Visible = BotaoRodapeVisible
        lblStatus.Visible = BarraStatus
        If BotaoLocalizarDefault AndAlso FindForm() IsNot Nothing Then FindForm().AcceptButton = btnLocalizar
        AtualizaStatus()
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        Dim topo As Integer = If(TemCriterios, AlturaCriterio + 10, 0)
        Dim xLateral As Integer = Width - If(BotoesLaterais, 80, 0)
        Dim base As Integer = Height - If(BarraStatus, 22, 0)
        lblStatus.SetBounds(3, base, Math.Max(0, Width - 6), 20)
        If BotaoRodapeVisible Then base -= 29
        grid.SetBounds(3, topo, Math.Max(0, xLateral - 6), Math.Max(0, base - topo))
        btnRodape.SetBounds(xLateral - 78, base + 3, 75, 23)
        Dim y As Integer = If(TemCriterios, 10, topo)
        For Each b As Button In New Button() {btnLocalizar, btnLimpar}
            b.SetBounds(xLateral, y, 75, 23)
            y += 29
        Next
        y = Math.Max(y, topo)
        For Each b As Button In New Button() {btnOK, btnFechar}
            b.SetBounds(xLateral, y, 75, 23)
            y += 29
        Next
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
        RaiseEvent BotaoLocalizarEnvia()
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpar.Click
        LimpaCriterios()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim bCancela As Boolean = False
        RaiseEvent BotaoOKClick(bCancela)
        If Not bCancela Then FechaForm()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
        FechaForm()
    End Sub

    Private Sub btnRodape_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRodape.Click
        If Not ExecutaEventoMenuClick OrElse grid.Rows.Count = 0 Then Exit Sub
        Dim texto As String = "btnRodape"
        RaiseEvent MenuClick(texto)
    End Sub

    Private Sub grid_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grid.CellDoubleClick
        If e.RowIndex >= 0 Then OnDoubleClick(EventArgs.Empty)
    End Sub
#End Region

End Class
