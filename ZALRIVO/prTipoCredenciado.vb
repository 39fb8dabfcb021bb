' Fills a combo box with a fixed list of TipoCredenciadoED entries and moves its selection to
' match a numeric code placed in its text. It then passes every text change on to listeners
' through ComboTextChange.
Imports ZALRIVO.clGeral
Public Class prTipoCredenciado

    Public Event ComboTextChange(ByVal sender As Object, ByVal e As EventArgs)

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            ' Clearing first leaves the list holding exactly these seven entries, so the positions
            ' assumed in cmbTipoCredenciado_TextChanged line up: index 0 is the blank entry built
            ' with 0, index 1 the entry built with 1, and so on in the order added.
            Me.cmbTipoCredenciado.Items.Clear()
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(0, "", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(1, "CFC Centro de Formação de Condutores", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(5, "CRVA Centro de Reg de Veic Automotores", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(10, "CRD Centro de Remoção e Depósito", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(20, "FPT Fábrica de Placas e Tarjetas", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(14, "Despachante de Trânsito", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
            Me.cmbTipoCredenciado.Items.Add(New TipoCredenciadoED(24, "CDV Centro de Desmanche Veicular", TipoCredenciadoED.enTipoCredenciado.enEmpresa))
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmbTipoCredenciado_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoCredenciado.TextChanged
        Try
            ' A code in the text selects the entry built with that code. For example, text 20
            ' selects index 4, the fifth entry added. A code with no Case, such as 3, leaves the
            ' selection as it is.
            Select Case Me.cmbTipoCredenciado.Text
                Case 1
                    Me.cmbTipoCredenciado.SelectedIndex = 1
                Case 5
                    Me.cmbTipoCredenciado.SelectedIndex = 2
                Case 10
                    Me.cmbTipoCredenciado.SelectedIndex = 3
                Case 20
                    Me.cmbTipoCredenciado.SelectedIndex = 4
                Case 14
                    Me.cmbTipoCredenciado.SelectedIndex = 5
                Case 24
                    Me.cmbTipoCredenciado.SelectedIndex = 6
                Case 99
                    Me.cmbTipoCredenciado.SelectedIndex = 7
            End Select

            ' The event is raised after any selection change above and for every text change, so
            ' listeners see the final selection.
            RaiseEvent ComboTextChange(Me, e)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
