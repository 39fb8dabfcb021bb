' Stand-in for the library PRInfraStr (see README): general helpers (messages, showing forms, files), print options
' and the municipality combo filler.
Imports System.Windows.Forms

Namespace Util

    Public Module FunGen

        ''' <summary>Shows the error to the user; never rethrows.</summary>
        Public Sub TrataErro(ex As Exception)
            TrataErro(ex.Message)
        End Sub

        Public Sub TrataErro(mensagem As String)
            MessageBox.Show(mensagem, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>Shows a warning and puts the focus on the control it is about.</summary>
        Public Sub Aviso(mensagem As String, Optional controle As Control = Nothing)
            MessageBox.Show(mensagem, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            If controle IsNot Nothing Then controle.Focus()
        End Sub

        ''' <summary>Shows the form as an MDI child of the program's main window (the open MDI container).</summary>
        Public Sub ShowForm(formulario As Form)
            Dim principal As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.IsMdiContainer)
            If principal IsNot Nothing Then formulario.MdiParent = principal
            formulario.Show()
        End Sub

        ''' <summary>Writes the file decoded from the Base64 text, replacing it.</summary>
        Public Sub ConvertFileFromBase64(texto As String, caminho As String)
            IO.File.WriteAllBytes(caminho, Convert.FromBase64String(texto))
        End Sub

        ''' <summary>Shows the signed-in user and the transactions granted, for the form given (may be Nothing).</summary>
        Public Sub MostraInfoPermissoes(formulario As Form)
            Dim mtm = Servidor.FunServ.getMTM
            MessageBox.Show("Usuário: " & mtm.Usuario & vbCrLf & "Cliente: " & mtm.Cliente & vbCrLf & "Transações:" & vbCrLf &
                            String.Join(vbCrLf, mtm.Transacoes), If(formulario Is Nothing, "Permissões", formulario.Text),
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

    End Module

    Namespace Relatorios
        Public Enum OrientacaoImpressao
            Retrato = 0
        End Enum
    End Namespace

    Namespace Enderecos

        Public Module FunEnd

            ''' <summary>Fills the combo with the municipalities of the UF ("nome;codigo", the code as value) from
            ''' municipios.txt next to this assembly: limpar clears it first, ordenar sorts by name, itemVazio adds an
            ''' empty first item.</summary>
            Public Sub MontaComboMunicCep(combo As Controls.Gerais.prCombo, uf As String, limpar As Boolean, ordenar As Boolean, itemVazio As Boolean)
                Dim arquivo = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FunEnd).Assembly.Location), "municipios.txt")
                Dim municipios = IO.File.ReadAllLines(arquivo).Where(Function(l) l.Trim <> "" AndAlso Not l.StartsWith("#")) _
                    .Select(Function(l) l.Split(";"c)).Where(Function(c) c.Length >= 3 AndAlso c(0) = uf).ToList()
                If ordenar Then municipios = municipios.OrderBy(Function(c) c(2)).ToList()
                If limpar Then combo.Clear()
                If itemVazio Then combo.AddItem(combo.ColDelim)
                For Each c In municipios
                    combo.AddItem(c(2) & combo.ColDelim & c(1))
                Next
                combo.ValueCol = 1
            End Sub

        End Module

    End Namespace

End Namespace
