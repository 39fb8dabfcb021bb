' Lets the user pick a media type and then browse for one or more files of that type, collecting
' their paths in a text box. The constructor fills the type combo from GddTipoMidiaRN.Lista(), and
' the chosen type's code drives the file dialog filter. ValidaCampos checks that both a type and
' paths are present. Menu clicks are passed out as events for the containing code to handle.
Imports PRD1LibNET

Public Class frmMidiaLista

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            Dim objGddTipoMidiaRN As New GddTipoMidiaRN
            If Not Me.DesignMode Then
                ' Loading is skipped inside the designer. Setting SelectedIndex to -1 leaves no
                ' type chosen, so browsing is refused until the user picks one.
                Me.cmbTipoMidia.DataSource = objGddTipoMidiaRN.Lista()
                Me.cmbTipoMidia.DisplayMember = "Descricao"
                Me.cmbTipoMidia.SelectedIndex = -1
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnProcurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcurar.Click
        Try
            Dim dialog As DialogResult
            Dim i As Integer
            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.AddExtension = True
            OpenFileDialog1.Multiselect = True

            If cmbTipoMidia.SelectedItem IsNot Nothing Then

                ' Codes 1, 3 and 4 select the image, audio and document filters. Any other code,
                ' such as 2, sets an empty filter.
                Dim ItemComboMidia As Object = cmbTipoMidia.SelectedItem.codGddTipoMidia
                ' Verifica tipo de mídia para definir o filtro da busca
                If ItemComboMidia = 1 Then
                    OpenFileDialog1.Filter = "JPEG (*.jpg;*.jpeg;*.jpe;*.jfif)|*.jpg;*.jpeg;*.jpe;*.jfif|PNG (*.png)|*.png|Bitmap (*.bmp;*.dib)|*.bmp;*.dib"
                ElseIf (ItemComboMidia = 3) Then
                    OpenFileDialog1.Filter = "MP3 (*.mp3)| *.mp3|WMA (*.wma)|*.wma"
                ElseIf (ItemComboMidia = 4) Then
                    OpenFileDialog1.Filter = "DOC (*.doc)|*.doc|PDF (*.pdf)|*.pdf|TXT (*.txt)|*.txt|RTF (*.rtf)|*.rtf"
                Else
                    OpenFileDialog1.Filter = String.Empty
                End If
            Else
                MsgBox("Selecione o tipo de mídia primeiro", MsgBoxStyle.Information)
                Return
            End If

            dialog = OpenFileDialog1.ShowDialog

            If dialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

            If dialog = Windows.Forms.DialogResult.OK Then
                ' Each chosen path is appended on its own line without clearing earlier ones, so
                ' two browses of one file each leave two lines.
                For i = 0 To OpenFileDialog1.FileNames.Length - 1
                    txtMidia.Text += OpenFileDialog1.FileNames(i) + vbNewLine
                Next
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub


    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                ' The process name is compared in lower case. Any failure reading it counts as not
                ' being in design mode.
                If LCase(Process.GetCurrentProcess.ProcessName) = "devenv" Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Public Function ValidaCampos() As String
        Try

            ' Returns a message naming the missing field, or an empty string when both fields are
            ' filled.
            If cmbTipoMidia.SelectedItem Is Nothing Or cmbTipoMidia.Text.Equals("") Then
                Return "Informe Tipo"
            End If

            If (txtMidia.Text.Equals("")) Then
                Return "Informe Mídia"
            End If

            Return ""

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function


    Public Event ExcluirClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event AbrirMidiaClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Raised to the containing code, which decides what deleting and opening mean.
    ''' </summary>
    Private Sub mnuExcluir_Click(sender As Object, e As EventArgs) Handles mnuExcluir.Click
        RaiseEvent ExcluirClick(sender, e)
    End Sub
    Private Sub mnuAbrirMidia_Click(sender As Object, e As EventArgs) Handles mnuAbrirMidia.Click
        RaiseEvent AbrirMidiaClick(sender, e)
    End Sub

    Private Sub cmbTipoMidia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTipoMidia.SelectedIndexChanged
        ' Clears the collected paths so that files chosen under another type's filter don't
        ' remain.
        txtMidia.Text = ""
    End Sub

End Class
