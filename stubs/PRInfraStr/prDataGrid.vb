' Stand-in for the library PRInfraStr (see README): the list control of the DRALAVO screens (criteria bar, grid of
' records, menu items with side buttons, footer button) with its columns and menu items.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Controls.Listas

    Public Enum enLarguraBotoesLaterais
        Media = 75
    End Enum

    Public Class BaseColunaED

        Public Enum enTypeTag
            Nenhum
            Data
            Tamanho_Automatica
        End Enum

        Public Enum enTypeColunm
            Texto
            TextBox
        End Enum

        Public Property Name As String = ""
        Public Property DataPropertyName As String = ""
        Public Property HeaderText As String = ""
        Public Property Alinhamento As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft
        Public Property ColunaInicial As Integer = -1
        Public Property ColunaFinal As Integer = -1
        Public Property ColunaPai As String = ""
        Public Property Historico_PRCombos As String = ""
        ''' <summary>Format of the values (VB Format), none when empty.</summary>
        Public Property Mascara As String = ""
        ''' <summary>The grid raises CellAddValue for each cell of this column.</summary>
        Public Property MontaCelulaPorEvento As Boolean
        Public Property Mostrar_Codigo_Dominio As Boolean
        Public Property Nivel As Integer
        Public Property Ordenavel As Boolean = True
        Public Property [ReadOnly] As Boolean = True
        Public Property Somatorio As Boolean
        Public Property Tabela_Dominio As String = ""
        Public Property Tag As enTypeTag
        Public Property Type As enTypeColunm
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 100

    End Class

    Public Class ColunaED
        Inherits BaseColunaED
    End Class

    ''' <summary>A menu item of the list: an entry of the grid's menu and, with GerarBotao, a side button.</summary>
    Public Class ItemMenu

        Friend ReadOnly Menu As New ToolStripMenuItem()
        Friend ReadOnly Botao As New Button() With {.Height = 23}
        Private mEnabled As Boolean = True
        Private mVisible As Boolean = True
        Private mGerarBotao As Boolean = True

        Public Property Name As String
            Get
                Return Menu.Name
            End Get
            Set(value As String)
                Menu.Name = value
                Botao.Name = value
            End Set
        End Property

        Public Property Nome As String
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property

        Public Property Titulo As String
            Get
                Return Menu.Text
            End Get
            Set(value As String)
                Menu.Text = value
            End Set
        End Property

        Public Property TituloBotao As String
            Get
                Return Botao.Text
            End Get
            Set(value As String)
                Botao.Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return Menu.ToolTipText
            End Get
            Set(value As String)
                Menu.ToolTipText = value
            End Set
        End Property

        Public Property AlturaBotao As Integer
            Get
                Return Botao.Height
            End Get
            Set(value As Integer)
                Botao.Height = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value
                Menu.Enabled = value
                Botao.Enabled = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                Menu.Visible = value
                Botao.Visible = value AndAlso mGerarBotao
            End Set
        End Property

        Public Property GerarBotao As Boolean
            Get
                Return mGerarBotao
            End Get
            Set(value As Boolean)
                mGerarBotao = value
                Visible = mVisible
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return Menu.Checked
            End Get
            Set(value As Boolean)
                Menu.Checked = value
            End Set
        End Property

        Public Property Icone As Image
            Get
                Return Menu.Image
            End Get
            Set(value As Image)
                Menu.Image = value
            End Set
        End Property

        Public Property BeginGroup As Boolean
        ''' <summary>A double click on a row acts as a click on this item.</summary>
        Public Property DefaultDblClick As Boolean
        Public Property DisponivelEmReadOnly As Boolean = True
        Public Property ItemMenuPai As String = ""
        Public Property TransacoesAssociadas As String = ""
        Public Property PossuiPermissao As Boolean = True

        ''' <summary>The item is allowed when the signed-in user holds the transaction.</summary>
        Public Sub SetaPermissao(transacao As Servidor.Permissoes.Transacao)
            TransacoesAssociadas = transacao.ToString
            PossuiPermissao = transacao.Concedida
        End Sub

    End Class

    ''' <summary>Collection of the grid's columns or items: each one added is handed to the grid.</summary>
    Public Class ColecaoGrade(Of T)
        Inherits Collection(Of T)

        Private ReadOnly mAoIncluir As Action(Of T)

        Friend Sub New(aoIncluir As Action(Of T))
            mAoIncluir = aoIncluir
        End Sub

        Public Sub AddRange(itens As T())
            For Each elemento In itens
                Add(elemento)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            mAoIncluir(item)
        End Sub

    End Class

    ''' <summary>List of records: a criteria bar with "Localizar", the grid (one row per record, the record kept with
    ''' it), the menu items (built-in Novo, Editar, Excluir, Detalhes and the form's own) with side buttons, Fechar and
    ''' Ajuda, and the footer button.</summary>
    Public Class prDataGrid
        Inherits UserControl

        Public Enum OpcoesVisualizacao
            Lista
            Growgrid
        End Enum

        Public Enum OpcoesBotoesMovimento
            Nenhum
        End Enum

        Public Class BotaoLocalizarValidaEventArgs
            Inherits EventArgs
            ''' <summary>True stops the search: BotaoLocalizarEnvia is not raised.</summary>
            Public Property bCancelaEnvio As Boolean
        End Class

        Public Class ItemMenuClicadoEventArgs
            Inherits EventArgs
            Public ReadOnly Property sToolName As String

            Public Sub New(nome As String)
                sToolName = nome
            End Sub
        End Class

        Public Class CellAddValueEventArgs
            Inherits EventArgs
            Public ReadOnly Property ObjetoED As Object
            Public ReadOnly Property ColunaED As ColunaED
            Public Property ValorCelula As Object

            Public Sub New(objeto As Object, coluna As ColunaED, valor As Object)
                ObjetoED = objeto
                ColunaED = coluna
                ValorCelula = valor
            End Sub
        End Class

        Public Event BotaoLocalizarValida(sender As Object, e As BotaoLocalizarValidaEventArgs)
        Public Event BotaoLocalizarEnvia(sender As Object, e As EventArgs)
        ''' <summary>Raised by the footer button, while the list holds rows.</summary>
        Public Event BotaoMaisClick(sender As Object, e As EventArgs)
        Public Event HabilitaItensMenuLista(sender As Object, e As EventArgs)
        Public Event ItemMenuClicado(sender As Object, e As ItemMenuClicadoEventArgs)
        Public Event CellAddValue(sender As Object, e As CellAddValueEventArgs)

        Private ReadOnly pnCriterios As New Panel() With {.Dock = DockStyle.Top, .Height = 83}
        Private ReadOnly btnLocalizar As New Button() With {.Text = "Localizar", .Size = New Size(82, 23)}
        Private ReadOnly pnLateral As New Panel() With {.Dock = DockStyle.Right, .Width = 75}
        Private ReadOnly flBotoes As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        Private ReadOnly btnFechar As New Button() With {.Text = "Fechar", .Dock = DockStyle.Bottom}
        Private ReadOnly btnAjuda As New Button() With {.Text = "Ajuda", .Dock = DockStyle.Bottom}
        Private ReadOnly pnRodape As New Panel() With {.Dock = DockStyle.Bottom, .Height = 28}
        Private ReadOnly btnMais As New Button() With {.Text = "Mais", .Dock = DockStyle.Right, .Width = 82}
        Private ReadOnly lblStatus As New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly dgv As New DataGridView() With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersVisible = False, .ReadOnly = True}
        Private ReadOnly mnuContexto As New ContextMenuStrip()
        Private ReadOnly mNovo As New ItemMenu() With {.Name = "mnuPRLObjNovo", .Titulo = "Novo...", .TituloBotao = "Novo..."}
        Private ReadOnly mEditar As New ItemMenu() With {.Name = "mnuPRLObjEditar", .Titulo = "Editar...", .TituloBotao = "Editar..."}
        Private ReadOnly mExcluir As New ItemMenu() With {.Name = "mnuPRLObjExcluir", .Titulo = "Excluir", .TituloBotao = "Excluir"}
        Private ReadOnly mDetalhes As New ItemMenu() With {.Name = "mnuPRLObjDetalhes", .Titulo = "Detalhes...", .TituloBotao = "Detalhes..."}
        Private ReadOnly mItens As New List(Of ItemMenu)
        Private mBarraAtiva As Boolean = True
        Private mLocalizarDefault As Boolean
        Private mOrdenacao As Boolean = True

        Public Sub New()
            Colunas = New ColecaoGrade(Of ColunaED)(AddressOf IncluiColuna)
            ColecaoMenusPersonalizados = New ColecaoGrade(Of ItemMenu)(AddressOf IncluiItem)
            pnCriterios.Controls.Add(btnLocalizar)
            pnLateral.Controls.Add(flBotoes)
            pnLateral.Controls.Add(btnAjuda)
            pnLateral.Controls.Add(btnFechar)
            pnRodape.Controls.Add(lblStatus)
            pnRodape.Controls.Add(btnMais)
            dgv.ContextMenuStrip = mnuContexto
            MyBase.Controls.Add(dgv)
            MyBase.Controls.Add(pnRodape)
            MyBase.Controls.Add(pnLateral)
            MyBase.Controls.Add(pnCriterios)
            For Each item In {mNovo, mEditar, mExcluir, mDetalhes}
                IncluiItem(item)
            Next
            mExcluir.Visible = False
            AddHandler pnCriterios.Resize, Sub() btnLocalizar.Location = New Point(pnCriterios.ClientSize.Width - btnLocalizar.Width - 8, 8)
            AddHandler btnLocalizar.Click, Sub() Localizar()
            AddHandler btnMais.Click, Sub() If dgv.Rows.Count > 0 Then RaiseEvent BotaoMaisClick(Me, EventArgs.Empty)
            AddHandler btnFechar.Click, Sub() FindForm()?.Close()
            AddHandler btnAjuda.Click, Sub() Util.FunGen.MostraInfoPermissoes(FindForm())
            AddHandler dgv.SelectionChanged, Sub() RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
            AddHandler dgv.CellDoubleClick, AddressOf LinhaDuploClique
            Size = New Size(400, 300)
        End Sub

        ''' <summary>The controls of the criteria bar (the designer adds the criteria inputs here).</summary>
        Public Shadows ReadOnly Property Controls As ControlCollection
            Get
                Return pnCriterios.Controls
            End Get
        End Property

        Public ReadOnly Property Colunas As ColecaoGrade(Of ColunaED)
        Public ReadOnly Property ColecaoMenusPersonalizados As ColecaoGrade(Of ItemMenu)

#Region " Records "

        ''' <summary>Appends one row per element (or the element itself when it is no list), keeping it with the row.</summary>
        Public Sub AddElemento(itens As Object)
            If TypeOf itens Is IEnumerable AndAlso Not TypeOf itens Is String Then
                For Each item In CType(itens, IEnumerable)
                    IncluiLinha(item)
                Next
            ElseIf itens IsNot Nothing Then
                IncluiLinha(itens)
            End If
            AtualizaStatus()
            RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
        End Sub

        Private Sub IncluiLinha(item As Object)
            Dim valores As New List(Of Object)
            For Each coluna In Colunas
                Dim valor As Object = Nothing
                Dim propriedade = If(coluna.DataPropertyName = "", Nothing, item.GetType().GetProperty(coluna.DataPropertyName))
                If propriedade IsNot Nothing Then valor = propriedade.GetValue(item, Nothing)
                If valor IsNot Nothing AndAlso coluna.Mascara <> "" Then
                    valor = Format(valor, coluna.Mascara)
                ElseIf TypeOf valor Is Date AndAlso coluna.Tag = BaseColunaED.enTypeTag.Data Then
                    valor = CDate(valor).ToString("dd/MM/yyyy")
                End If
                If coluna.MontaCelulaPorEvento Then
                    Dim e As New CellAddValueEventArgs(item, coluna, valor)
                    RaiseEvent CellAddValue(Me, e)
                    valor = e.ValorCelula
                End If
                valores.Add(If(valor Is Nothing, "", valor.ToString))
            Next
            Dim linha = dgv.Rows.Add(valores.ToArray())
            dgv.Rows(linha).Tag = item
        End Sub

        Public ReadOnly Property ContaItens As Integer
            Get
                Return dgv.Rows.Count
            End Get
        End Property

        Public Sub ListClear()
            dgv.Rows.Clear()
            AtualizaStatus()
            RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The record of the selected row (the current one when several are), or Nothing.</summary>
        Public ReadOnly Property ItemEDSelecionado As Object
            Get
                If dgv.CurrentRow IsNot Nothing AndAlso dgv.CurrentRow.Selected Then Return dgv.CurrentRow.Tag
                If dgv.SelectedRows.Count > 0 Then Return dgv.SelectedRows(0).Tag
                Return Nothing
            End Get
        End Property

        Public Sub AjustaTamanhoColunas()
            dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Private Sub IncluiColuna(coluna As ColunaED)
            Dim c As New DataGridViewTextBoxColumn() With {.Name = coluna.Name, .HeaderText = coluna.HeaderText, .Visible = coluna.Visible,
                .Width = coluna.Width, .ReadOnly = coluna.ReadOnly,
                .SortMode = If(coluna.Ordenavel AndAlso mOrdenacao, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)}
            c.DefaultCellStyle.Alignment = coluna.Alinhamento
            If coluna.Tag = BaseColunaED.enTypeTag.Tamanho_Automatica Then c.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            dgv.Columns.Add(c)
        End Sub

        Private Sub AtualizaStatus()
            Dim n = dgv.Rows.Count
            lblStatus.Text = n & " " & If(n = 1, ContadorSingular, ContadorPlural) & If(InfoStatus = "", "", "  " & InfoStatus)
        End Sub

        Public Property ContadorSingular As String = "item listado"
        Public Property ContadorPlural As String = "itens listados"
        Public Property InfoStatus As String = ""

#End Region

#Region " Menu items "

        ''' <summary>The item of that name, built-in or the form's own.</summary>
        Public Function getItemMenu(nome As String) As ItemMenu
            Return mItens.FirstOrDefault(Function(i) i.Name = nome)
        End Function

        Private Sub IncluiItem(item As ItemMenu)
            mItens.Add(item)
            mnuContexto.Items.Add(item.Menu)
            item.Botao.Width = pnLateral.Width - 8
            flBotoes.Controls.Add(item.Botao)
            AddHandler item.Menu.Click, Sub() ClicaItem(item)
            AddHandler item.Botao.Click, Sub() ClicaItem(item)
        End Sub

        Private Sub ClicaItem(item As ItemMenu)
            If item.Enabled AndAlso item.Visible Then RaiseEvent ItemMenuClicado(Me, New ItemMenuClicadoEventArgs(item.Name))
        End Sub

        Private Sub LinhaDuploClique(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim item = mItens.FirstOrDefault(Function(i) i.DefaultDblClick AndAlso i.Enabled AndAlso i.Visible)
            If item IsNot Nothing Then ClicaItem(item)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
        End Sub


#End Region

#Region " Built-in items (Novo, Editar, Excluir, Detalhes) "
        Public Property BotaoNovoAlturaBotao As Integer
            Get
                Return mNovo.AlturaBotao
            End Get
            Set(value As Integer)
                mNovo.AlturaBotao = value
            End Set
        End Property

        Public Property BotaoNovoGerarBotao As Boolean
            Get
                Return mNovo.GerarBotao
            End Get
            Set(value As Boolean)
                mNovo.GerarBotao = value
            End Set
        End Property

        Public Property BotaoNovoTitulo As String
            Get
                Return mNovo.Titulo
            End Get
            Set(value As String)
                mNovo.Titulo = value
            End Set
        End Property

        Public Property BotaoNovoTituloBotao As String
            Get
                Return mNovo.TituloBotao
            End Get
            Set(value As String)
                mNovo.TituloBotao = value
            End Set
        End Property

        Public Property BotaoNovoToolTip As String
            Get
                Return mNovo.ToolTip
            End Get
            Set(value As String)
                mNovo.ToolTip = value
            End Set
        End Property

        Public Property BotaoNovoVisible As Boolean
            Get
                Return mNovo.Visible
            End Get
            Set(value As Boolean)
                mNovo.Visible = value
            End Set
        End Property

        Public Property BotaoEditarAlturaBotao As Integer
            Get
                Return mEditar.AlturaBotao
            End Get
            Set(value As Integer)
                mEditar.AlturaBotao = value
            End Set
        End Property

        Public Property BotaoEditarGerarBotao As Boolean
            Get
                Return mEditar.GerarBotao
            End Get
            Set(value As Boolean)
                mEditar.GerarBotao = value
            End Set
        End Property

        Public Property BotaoEditarTitulo As String
            Get
                Return mEditar.Titulo
            End Get
            Set(value As String)
                mEditar.Titulo = value
            End Set
        End Property

        Public Property BotaoEditarTituloBotao As String
            Get
                Return mEditar.TituloBotao
            End Get
            Set(value As String)
                mEditar.TituloBotao = value
            End Set
        End Property

        Public Property BotaoEditarToolTip As String
            Get
                Return mEditar.ToolTip
            End Get
            Set(value As String)
                mEditar.ToolTip = value
            End Set
        End Property

        Public Property BotaoEditarVisible As Boolean
            Get
                Return mEditar.Visible
            End Get
            Set(value As Boolean)
                mEditar.Visible = value
            End Set
        End Property

        Public Property BotaoExcluirAlturaBotao As Integer
            Get
                Return mExcluir.AlturaBotao
            End Get
            Set(value As Integer)
                mExcluir.AlturaBotao = value
            End Set
        End Property

        Public Property BotaoExcluirGerarBotao As Boolean
            Get
                Return mExcluir.GerarBotao
            End Get
            Set(value As Boolean)
                mExcluir.GerarBotao = value
            End Set
        End Property

        Public Property BotaoExcluirTitulo As String
            Get
                Return mExcluir.Titulo
            End Get
            Set(value As String)
                mExcluir.Titulo = value
            End Set
        End Property

        Public Property BotaoExcluirTituloBotao As String
            Get
                Return mExcluir.TituloBotao
            End Get
            Set(value As String)
                mExcluir.TituloBotao = value
            End Set
        End Property

        Public Property BotaoExcluirToolTip As String
            Get
                Return mExcluir.ToolTip
            End Get
            Set(value As String)
                mExcluir.ToolTip = value
            End Set
        End Property

        Public Property BotaoExcluirVisible As Boolean
            Get
                Return mExcluir.Visible
            End Get
            Set(value As Boolean)
                mExcluir.Visible = value
            End Set
        End Property

        Public Property BotaoDetalhesAlturaBotao As Integer
            Get
                Return mDetalhes.AlturaBotao
            End Get
            Set(value As Integer)
                mDetalhes.AlturaBotao = value
            End Set
        End Property

        Public Property BotaoDetalhesGerarBotao As Boolean
            Get
                Return mDetalhes.GerarBotao
            End Get
            Set(value As Boolean)
                mDetalhes.GerarBotao = value
            End Set
        End Property

        Public Property BotaoDetalhesTitulo As String
            Get
                Return mDetalhes.Titulo
            End Get
            Set(value As String)
                mDetalhes.Titulo = value
            End Set
        End Property

        Public Property BotaoDetalhesTituloBotao As String
            Get
                Return mDetalhes.TituloBotao
            End Get
            Set(value As String)
                mDetalhes.TituloBotao = value
            End Set
        End Property

        Public Property BotaoDetalhesToolTip As String
            Get
                Return mDetalhes.ToolTip
            End Get
            Set(value As String)
                mDetalhes.ToolTip = value
            End Set
        End Property

        Public Property BotaoDetalhesVisible As Boolean
            Get
                Return mDetalhes.Visible
            End Get
            Set(value As Boolean)
                mDetalhes.Visible = value
            End Set
        End Property

#End Region

#Region " Criteria bar, search and footer "

        ''' <summary>Validates (BotaoLocalizarValida) and, unless a handler cancels, asks for the search (BotaoLocalizarEnvia).</summary>
        Private Sub Localizar()
            Dim e As New BotaoLocalizarValidaEventArgs()
            RaiseEvent BotaoLocalizarValida(Me, e)
            If Not e.bCancelaEnvio Then RaiseEvent BotaoLocalizarEnvia(Me, EventArgs.Empty)
        End Sub

        Public Property BarraCriteriosAtiva As Boolean
            Get
                Return mBarraAtiva
            End Get
            Set(value As Boolean)
                mBarraAtiva = value
                pnCriterios.Visible = value
            End Set
        End Property

        Public Property BarraCriteriosAltura As Integer
            Get
                Return pnCriterios.Height
            End Get
            Set(value As Integer)
                pnCriterios.Height = value
            End Set
        End Property

        Public Property BarraCriteriosBorderStyle As BorderStyle
            Get
                Return pnCriterios.BorderStyle
            End Get
            Set(value As BorderStyle)
                pnCriterios.BorderStyle = value
            End Set
        End Property

        Public Property BotaoLocalizarText As String
            Get
                Return btnLocalizar.Text
            End Get
            Set(value As String)
                btnLocalizar.Text = value
            End Set
        End Property

        Public Property BotaoLocalizarEnabled As Boolean
            Get
                Return btnLocalizar.Enabled
            End Get
            Set(value As Boolean)
                btnLocalizar.Enabled = value
            End Set
        End Property

        Public Property BotaoLocalizarVisible As Boolean
            Get
                Return btnLocalizar.Visible
            End Get
            Set(value As Boolean)
                btnLocalizar.Visible = value
            End Set
        End Property

        ''' <summary>"Localizar" is the form's default button (Enter).</summary>
        Public Property BotaoLocalizarDefault As Boolean
            Get
                Return mLocalizarDefault
            End Get
            Set(value As Boolean)
                mLocalizarDefault = value
                AplicaBotaoDefault()
            End Set
        End Property

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            AplicaBotaoDefault()
        End Sub

        Private Sub AplicaBotaoDefault()
            Dim formulario = FindForm()
            If mLocalizarDefault AndAlso formulario IsNot Nothing Then formulario.AcceptButton = btnLocalizar
        End Sub

        Public Property BotaoRodapeText As String
            Get
                Return btnMais.Text
            End Get
            Set(value As String)
                btnMais.Text = value
            End Set
        End Property

        Public Property BotaoRodapeEnabled As Boolean
            Get
                Return btnMais.Enabled
            End Get
            Set(value As Boolean)
                btnMais.Enabled = value
            End Set
        End Property

        Public Property BotaoRodapeVisible As Boolean
            Get
                Return btnMais.Visible
            End Get
            Set(value As Boolean)
                btnMais.Visible = value
            End Set
        End Property

        Public Property StatusBarVisible As Boolean
            Get
                Return lblStatus.Visible
            End Get
            Set(value As Boolean)
                lblStatus.Visible = value
            End Set
        End Property

        Public Property BotoesLaterais As Boolean
            Get
                Return pnLateral.Visible
            End Get
            Set(value As Boolean)
                pnLateral.Visible = value
            End Set
        End Property

        Public Property LaguraBotoesLaterais As Integer
            Get
                Return pnLateral.Width
            End Get
            Set(value As Integer)
                pnLateral.Width = value
                For Each item In mItens
                    item.Botao.Width = value - 8
                Next
            End Set
        End Property

        Public Property BotoesFecharAjuda As Boolean
            Get
                Return btnFechar.Visible
            End Get
            Set(value As Boolean)
                btnFechar.Visible = value
                btnAjuda.Visible = value
            End Set
        End Property

        Public Property ColumnHeadersVisible As Boolean
            Get
                Return dgv.ColumnHeadersVisible
            End Get
            Set(value As Boolean)
                dgv.ColumnHeadersVisible = value
            End Set
        End Property

        Public Property CabecalhoMultiLinha As Boolean
            Get
                Return dgv.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(value As Boolean)
                dgv.ColumnHeadersDefaultCellStyle.WrapMode = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property

        Public Property MultiSelect As Boolean
            Get
                Return dgv.MultiSelect
            End Get
            Set(value As Boolean)
                dgv.MultiSelect = value
            End Set
        End Property

        Public Property GridLines As Boolean
            Get
                Return dgv.CellBorderStyle <> DataGridViewCellBorderStyle.None
            End Get
            Set(value As Boolean)
                dgv.CellBorderStyle = If(value, DataGridViewCellBorderStyle.Single, DataGridViewCellBorderStyle.None)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return dgv.ReadOnly
            End Get
            Set(value As Boolean)
                dgv.ReadOnly = value
            End Set
        End Property

        Public Property PermitirInclusaoLinhasPeloUsuario As Boolean
            Get
                Return dgv.AllowUserToAddRows
            End Get
            Set(value As Boolean)
                dgv.AllowUserToAddRows = value
            End Set
        End Property

        Public Property PermitirExclusaoLinhasPeloUsuario As Boolean
            Get
                Return dgv.AllowUserToDeleteRows
            End Get
            Set(value As Boolean)
                dgv.AllowUserToDeleteRows = value
            End Set
        End Property

        Public Property PermitirOrdenacaoPorColuna As Boolean
            Get
                Return mOrdenacao
            End Get
            Set(value As Boolean)
                mOrdenacao = value
            End Set
        End Property

        Public Property PodeCopiar As Boolean
            Get
                Return dgv.ClipboardCopyMode <> DataGridViewClipboardCopyMode.Disable
            End Get
            Set(value As Boolean)
                dgv.ClipboardCopyMode = If(value, DataGridViewClipboardCopyMode.EnableWithoutHeaderText, DataGridViewClipboardCopyMode.Disable)
            End Set
        End Property

        ' Settings of the list that the DRALAVO screens set and that nothing here acts on.
        Public Property BarraCriteriosInfoMsg As String = ""
        Public Property BarraCriteriosSSTab As Control
        Public Property BotaoEliminar As Boolean
        Public Property BotaoImprimirEnabled As Boolean
        Public Property BotaoImprimirText As String = "Imprimir"
        Public Property BotaoImprimirVisible As Boolean
        Public Property BotaoLimparVisible As Boolean
        Public Property BotaoMovBaixo As Boolean
        Public Property BotaoMovCima As Boolean
        Public Property BotaoOkEnabled As Boolean
        Public Property BotaoOkTitulo As String = "OK"
        Public Property BotaoRecolherVisible As Boolean
        Public Property BotoesAlinharAoTopoDoGrid As Boolean
        Public Property BotoesMovimentoItens As OpcoesBotoesMovimento
        Public Property CancelaImpressao As Boolean
        Public Property CheckBoxes As Boolean
        Public Property Dialogo As Boolean
        Public Property LinhaColunaBaseZERO As Boolean
        Public Property ListaDragImage As ImageList
        Public Property SmallIcons As ImageList
        Public Property MargemLateralExterna As Integer
        Public Property MargemVerticalExterna As Integer
        Public Property NaoSelecionar As Boolean
        Public Property NiveisTreeView As String = ""
        Public Property TituloItemTreeView As String = ""
        Public Property VisualizacaoListaArvore As Boolean
        Public Property OrientacaoImpressao As Util.Relatorios.OrientacaoImpressao
        Public Property TipoDeVisualizacaoSelecionado As OpcoesVisualizacao
        Public Property ToolTipText As String = ""
        Public Property TotalizacaoAtiva As Boolean

#End Region

    End Class

End Namespace
