''' <summary>
''' A user control that pairs Label2 with the combo cmbFiscal1 so a fiscal can be chosen from a
''' bound list. Outside devenv the constructor fills the combo, and each change to
''' PrimeiraLinhaEmBranco or either availability flag refills it. When CCafGen.Logado() is true the
''' rows come from the FiscalWS service, ordered by nomeFiscal, and the availability flags pick
''' which service call is made; otherwise they come from FiscalRN.ListaFiscais. The combo's
''' selection and text events are raised again with the control as sender.
''' </summary>
Public Class prSelecionaFiscal

    Public Event ComboTextChange(ByVal sender As Object, ByVal e As EventArgs)

    Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Event SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Starts True, so any subPopulaCombo call made before the constructor reads DesignMode leaves
    ''' the combo untouched.
    ''' </summary>
    Private m_bModoDesign As Boolean = True
    Private m_bSomenteDisponiveis As Boolean = False
    ''' <summary>
    ''' The setters keep the two flags mutually exclusive; if both were true, subPopulaCombo checks
    ''' the Equipe flag first.
    ''' </summary>
    Private m_bSomenteDisponiveisEquipe As Boolean = False
    Private m_iDropDownStyle As E_DropDownStyle = E_DropDownStyle.DropDown
    Private m_bPrimeiraLinhaEmBranco As Boolean = False

    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                ' Design time means the process name is devenv in any letter case, and any failure
                ' to read the process name counts as runtime.
                Return (LCase(System.Diagnostics.Process.GetCurrentProcess().ProcessName) = "devenv")
            Catch
                Return False
            End Try
        End Get
    End Property

    Public Property PrimeiraLinhaEmBranco() As Boolean
        Get
            Return m_bPrimeiraLinhaEmBranco
        End Get
        Set(ByVal value As Boolean)
            m_bPrimeiraLinhaEmBranco = value
            ' Each set triggers a full reload, even when the value does not change.
            subPopulaCombo()

        End Set
    End Property

    Public Property LeftControl() As Integer
        Get
            Return cmbFiscal1.Location.X
        End Get
        Set(ByVal value As Integer)
            ' The combo's left edge moves by the difference and its width shrinks by the same
            ' amount, so the right edge stays put: X 100, width 200 set to 120 gives X 120, width
            ' 180, right edge 300.
            Dim iDiferenca As Integer = value - cmbFiscal1.Location.X
            cmbFiscal1.Location = New System.Drawing.Point(value, cmbFiscal1.Location.Y)
            cmbFiscal1.Width -= iDiferenca

        End Set
    End Property

    Public Property ListarSomenteDisponiveis() As Boolean
        Get
            Return m_bSomenteDisponiveis
        End Get

        Set(ByVal value As Boolean)
            m_bSomenteDisponiveis = value
            ' Only a true value clears the other flag, and setting false leaves the other flag
            ' unchanged.
            If value Then
                m_bSomenteDisponiveisEquipe = False
            End If
            subPopulaCombo()
        End Set
    End Property

    Public Property ListarSomenteDisponiveisEquipe() As Boolean
        Get
            Return m_bSomenteDisponiveisEquipe
        End Get

        Set(ByVal value As Boolean)
            m_bSomenteDisponiveisEquipe = value
            If value Then
                m_bSomenteDisponiveis = False
            End If
            subPopulaCombo()
        End Set
    End Property

    Private Sub subPopulaCombo()
        Try
            ' Nothing is loaded while in devenv or before the constructor assigns the flag.
            If Not m_bModoDesign Then
                ' DataSource is cleared first because the Items collection cannot be changed while
                ' a data source is bound.
                cmbFiscal1.DataSource = Nothing
                cmbFiscal1.Items.Clear()

                ' The order comes from the data source, and Sorted stays off so a blank row keeps
                ' index 0.
                cmbFiscal1.Sorted = False

                If CCafGen.Logado() Then
                    Dim fiscalCliente As New FiscalWS.FiscalRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("Fiscal"))
                    ' A new client is created for each refill, and session data is attached before
                    ' any call.
                    CCafGen.gSubSetaDadosSessao(fiscalCliente)

                    ' The same empty fiscalED is passed to whichever list call is chosen.
                    Dim fiscal As New FiscalWS.fiscalED
                    Dim ordenacoes(0) As FiscalWS.ordem
                    ordenacoes(0) = New FiscalWS.ordem
                    ordenacoes(0).propriedade = "nomeFiscal"
                    ordenacoes(0).crescente = True
                    Dim propriedades As New FiscalWS.propriedadesLista
                    propriedades.ordenacao = ordenacoes

                    Dim liFiscal() As FiscalWS.fiscalED

                    Try
                        ' The Equipe flag is checked first, and with neither flag set the list is
                        ' unfiltered.
                        If Me.m_bSomenteDisponiveisEquipe Then
                            liFiscal = fiscalCliente.listaFiscaisDisponiveisParaEquipe(fiscal, propriedades)
                        ElseIf Me.m_bSomenteDisponiveis Then
                            liFiscal = fiscalCliente.listaFiscaisDisponiveis(fiscal, propriedades)
                        Else
                            liFiscal = fiscalCliente.lista(fiscal, propriedades)
                        End If
                        ' Close runs after a successful call; on failure Abort releases the
                        ' channel and the exception is rethrown.
                        fiscalCliente.Close()
                    Catch
                        fiscalCliente.Abort()
                        Throw
                    End Try

                    Dim liFiscalRetorno As New List(Of FiscalWS.fiscalED)

                    ' The service may return Nothing, and copying into a List gives the combo a
                    ' list, possibly empty, that accepts an inserted blank row.
                    If Not liFiscal Is Nothing Then
                        liFiscalRetorno.AddRange(liFiscal)
                    End If

                    If m_bPrimeiraLinhaEmBranco Then
                        ' The blank row has nroIntFiscal 0 and an empty name, so a SelectedValue
                        ' of 0 means no fiscal was chosen.
                        Dim fiscalAux As New FiscalWS.fiscalED
                        fiscalAux.nroIntFiscal = 0
                        fiscalAux.nomeFiscal = ""
                        liFiscalRetorno.Insert(0, fiscalAux)
                    End If

                    cmbFiscal1.DataSource = liFiscalRetorno
                    cmbFiscal1.DisplayMember = "nomeFiscal"
                    cmbFiscal1.ValueMember = "nroIntFiscal"
                    ' Binding selects the first row, so the selection is reset here and nothing
                    ' starts out chosen.
                    cmbFiscal1.SelectedIndex = -1

                Else
                    ' The offline path ignores both availability flags and uses FiscalRN's order.
                    Dim foFiscalRN As New FiscalRN
                    Dim liFiscal As New List(Of FiscalED)

                    liFiscal = foFiscalRN.ListaFiscais

                    If m_bPrimeiraLinhaEmBranco Then
                        Dim fiscalED As New FiscalED
                        fiscalED.NroIntFiscal = 0
                        fiscalED.NomeFiscal = ""
                        liFiscal.Insert(0, fiscalED)
                    End If

                    cmbFiscal1.DataSource = liFiscal
                    cmbFiscal1.DisplayMember = "nomeFiscal"
                    cmbFiscal1.ValueMember = "nroIntFiscal"
                    cmbFiscal1.SelectedIndex = -1

                End If

                If cmbFiscal1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                    cmbFiscal1.SelectedIndex = -1
                End If

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public WriteOnly Property SemLabel() As Boolean
        Set(ByVal valor As Boolean)
            ' Only true has an effect, and setting false restores neither the label text nor the
            ' combo position.
            If valor.Equals(True) Then
                Label2.Text = String.Empty
                cmbFiscal1.Location = New Point(0, 0)
            End If
        End Set
    End Property

    Public WriteOnly Property Label() As String
        Set(ByVal strValor As String)
            ' The gap between the label's right edge and the combo is kept: label left 0, width 50
            ' and combo left 60 give a gap of 10, and if the new text widens the label to 80 the
            ' combo moves to 90. The control then ends 3 pixels past the combo.
            Dim iEspacamento As Integer = cmbFiscal1.Left - (Label2.Left + Label2.Width)
            Label2.Text = strValor
            cmbFiscal1.Location = New Point(Label2.Left + Label2.Width + iEspacamento, 0)
            Me.Width = cmbFiscal1.Left + cmbFiscal1.Width + 3
        End Set
    End Property

    Private Sub cmbFiscal1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFiscal1.SelectedIndexChanged
        ' Each handler raises its event again with Me as sender, so subscribers see this control
        ' and not cmbFiscal1.
        RaiseEvent SelectedIndexChanged(Me, e)
    End Sub

    Private Sub cmbFiscal1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFiscal1.SelectedValueChanged
        RaiseEvent SelectedValueChanged(Me, e)
    End Sub

    Private Sub cmbFiscal1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFiscal1.TextChanged
        RaiseEvent ComboTextChange(Me, e)
    End Sub

    Public Enum E_DropDownStyle
        Simple = 0
        DropDown = 1
        DropDownList = 2
    End Enum

    Public Property DropDownStyle() As E_DropDownStyle
        Get
            Return m_iDropDownStyle
        End Get
        Set(ByVal Value As E_DropDownStyle)
            Try
                ' The field is stored before the style is applied, so the getter returns the new
                ' value even if applying it throws.
                m_iDropDownStyle = Value
                MudaComboDropDownStyle()
            Catch ex As Exception
                Throw ex
            End Try
        End Set
    End Property

    Private Sub MudaComboDropDownStyle()
        ' This direct assignment depends on E_DropDownStyle using the same values as
        ' ComboBoxStyle: Simple 0, DropDown 1, DropDownList 2.
        cmbFiscal1.DropDownStyle = m_iDropDownStyle
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' DesignMode is read after InitializeComponent has created cmbFiscal1, and the combo
            ' is filled before the style is applied.
            m_bModoDesign = DesignMode
            subPopulaCombo()

            MudaComboDropDownStyle()

            If cmbFiscal1.DropDownStyle <> ComboBoxStyle.DropDownList Then
                cmbFiscal1.SelectedIndex = -1
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
