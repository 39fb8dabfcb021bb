' Stand-in for the PRD1LibNET library (controls and helpers of the CAF client), which can't be had here: the input
' controls and buttons, only what ZALRIVO's forms use.
Imports System.Text

''' <summary>
''' Windows Forms input controls: prTextBase puts a caption in the first LeftControl pixels and the
''' input that prTextBox or prCombo supplies over the rest, passing its Text and TextChanged
''' through. prTextBox drops keys by its two tables and keeps only the first character of a key's
''' FormD decomposition, and it holds a MaxLenght of 0 as Short.MaxValue. prCombo reads an item's
''' value from a case-insensitive ValueMember property, or uses the item itself, and Value selects
''' by string form. prOkCancelarAjuda stacks its buttons 29 pixels apart, re-raises their clicks
''' with itself as sender, and enables OK only while OKEnabled is set and ReadOnly is not.
''' </summary>
Public Class prButton
    Inherits Button
End Class

''' <summary>OK, Cancelar and Ajuda buttons, one above the other; Cancelar also cancels a dialog.</summary>
Public Class prOkCancelarAjuda
    Inherits UserControl

    Public Event OKClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event CancelarClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event AjudaClick(ByVal sender As Object, ByVal e As EventArgs)

    Private WithEvents btnOK As New Button With {.Text = "OK"}
    Private WithEvents btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
    Private WithEvents btnAjuda As New Button With {.Text = "Ajuda"}
    Private mbOKEnabled As Boolean = True
    Private mbReadOnly As Boolean
    Private mbCancelarEnabled As Boolean = True

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Controls.AddRange(New Control() {btnOK, btnCancelar, btnAjuda})
    End Sub

    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        Dim y As Integer = 0
        For Each b As Button In New Button() {btnOK, btnCancelar, btnAjuda}
            b.SetBounds(0, y, 75, 23)
            y += 29
        Next
    End Sub

    Public Property OKText As String
        Get
            Return btnOK.Text
        End Get
        Set(ByVal value As String)
            btnOK.Text = value
        End Set
    End Property

    Public Property CancelarText As String
        Get
            Return btnCancelar.Text
        End Get
        Set(ByVal value As String)
            btnCancelar.Text = value
        End Set
    End Property

    Public Property OKEnabled As Boolean
        Get
            Return mbOKEnabled
        End Get
        Set(ByVal value As Boolean)
            mbOKEnabled = value
            btnOK.Enabled = mbOKEnabled And Not mbReadOnly
        End Set
    End Property

    Public Property CancelarEnabled As Boolean
        Get
            Return mbCancelarEnabled
        End Get
        Set(ByVal value As Boolean)
            mbCancelarEnabled = value
            btnCancelar.Enabled = value
        End Set
    End Property

    ''' <summary>Read-only screens can't be confirmed: OK is off.</summary>
    Public Property [ReadOnly] As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            mbReadOnly = value
            btnOK.Enabled = mbOKEnabled And Not mbReadOnly
        End Set
    End Property

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        RaiseEvent OKClick(Me, e)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        RaiseEvent CancelarClick(Me, e)
    End Sub

    Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
        RaiseEvent AjudaClick(Me, e)
    End Sub
End Class

''' <summary>Base of the input controls: a caption (LabelText) on the left and the input from x = LeftControl.</summary>
Public MustInherit Class prTextBase
    Inherits UserControl

    Public Enum enTipo
        Texto
    End Enum

    Private ReadOnly lblTexto As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
    Private ReadOnly ctlEntrada As Control
    Private miLeftControl As Integer

    Protected Sub New(ByVal entrada As Control)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ctlEntrada = entrada
        Controls.Add(ctlEntrada)
        Controls.Add(lblTexto)
        AddHandler ctlEntrada.TextChanged, Sub(s, e) OnTextChanged(e)
    End Sub

    Public Property LabelText As String
        Get
            Return lblTexto.Text
        End Get
        Set(ByVal value As String)
            lblTexto.Text = value
        End Set
    End Property

    Public Property LeftControl As Integer
        Get
            Return miLeftControl
        End Get
        Set(ByVal value As Integer)
            miLeftControl = value
            PerformLayout()
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return ctlEntrada.Text
        End Get
        Set(ByVal value As String)
            ctlEntrada.Text = value
        End Set
    End Property

    Public MustOverride Property [ReadOnly] As Boolean

    Public Property ReadOnly_ As Boolean
        Get
            Return [ReadOnly]
        End Get
        Set(ByVal value As Boolean)
            [ReadOnly] = value
        End Set
    End Property

    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        lblTexto.SetBounds(0, 0, miLeftControl, Height)
        ctlEntrada.SetBounds(miLeftControl, 0, Math.Max(0, Width - miLeftControl), Height)
    End Sub
End Class

''' <summary>Text box: filters the characters typed (TabelaAceitos/TabelaNaoAceitos), takes accents off unless
''' AceitaAcentos, upper case with SomenteMaiusculas, input limited to MaxLenght (0 = no limit).</summary>
Public Class prTextBox
    Inherits prTextBase

    Private WithEvents txt As TextBox
    Private meBorda As BorderStyle = BorderStyle.Fixed3D
    Private mbNoBorderReadOnly As Boolean

    Public Property AceitaAcentos As Boolean = True
    Public Property TabelaAceitos As String = ""
    Public Property TabelaNaoAceitos As String = ""
    Public Property UsarAceitosNaoAceitos As Boolean
    Public Property ComMascara As Boolean
    Public Property Mask As String = ""
    Public Property Tipo As enTipo = enTipo.Texto

    Public Sub New()
        Me.New(New TextBox())
    End Sub

    Private Sub New(ByVal caixa As TextBox)
        MyBase.New(caixa)
        txt = caixa
    End Sub

    Public Property MaxLenght As Integer
        Get
            Return If(txt.MaxLength = Short.MaxValue, 0, txt.MaxLength)
        End Get
        Set(ByVal value As Integer)
            txt.MaxLength = If(value = 0, Short.MaxValue, value)
        End Set
    End Property

    Public Property Multiline As Boolean
        Get
            Return txt.Multiline
        End Get
        Set(ByVal value As Boolean)
            txt.Multiline = value
        End Set
    End Property

    Public Property ScrollBars As ScrollBars
        Get
            Return txt.ScrollBars
        End Get
        Set(ByVal value As ScrollBars)
            txt.ScrollBars = value
        End Set
    End Property

    Public Property SomenteMaiusculas As Boolean
        Get
            Return txt.CharacterCasing = CharacterCasing.Upper
        End Get
        Set(ByVal value As Boolean)
            txt.CharacterCasing = If(value, CharacterCasing.Upper, CharacterCasing.Normal)
        End Set
    End Property

    Public Property SelectedText As String
        Get
            Return txt.SelectedText
        End Get
        Set(ByVal value As String)
            txt.SelectedText = value
        End Set
    End Property

    Public Property SelectionStart As Integer
        Get
            Return txt.SelectionStart
        End Get
        Set(ByVal value As Integer)
            txt.SelectionStart = value
        End Set
    End Property

    Public Property SelectionLength As Integer
        Get
            Return txt.SelectionLength
        End Get
        Set(ByVal value As Integer)
            txt.SelectionLength = value
        End Set
    End Property

    Public Overrides Property [ReadOnly] As Boolean
        Get
            Return txt.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            txt.ReadOnly = value
            AplicaBorda()
        End Set
    End Property

    ''' <summary>The box's border; none while read-only when NoBorderReadOnly.</summary>
    Public Property Borda As BorderStyle
        Get
            Return meBorda
        End Get
        Set(ByVal value As BorderStyle)
            meBorda = value
            AplicaBorda()
        End Set
    End Property

    Public Property NoBorderReadOnly As Boolean
        Get
            Return mbNoBorderReadOnly
        End Get
        Set(ByVal value As Boolean)
            mbNoBorderReadOnly = value
            AplicaBorda()
        End Set
    End Property

    Private Sub AplicaBorda()
        txt.BorderStyle = If(txt.ReadOnly AndAlso mbNoBorderReadOnly, BorderStyle.None, meBorda)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt.KeyPress
        If Char.IsControl(e.KeyChar) Then Exit Sub
        If UsarAceitosNaoAceitos Then
            If (If(TabelaNaoAceitos, "")).IndexOf(e.KeyChar) >= 0 OrElse
               (Not String.IsNullOrEmpty(TabelaAceitos) AndAlso TabelaAceitos.IndexOf(e.KeyChar) < 0) Then
                e.Handled = True
                Exit Sub
            End If
        End If
        If Not AceitaAcentos Then e.KeyChar = e.KeyChar.ToString().Normalize(NormalizationForm.FormD)(0)
    End Sub
End Class

''' <summary>Combo box whose items are objects: DisplayMember is shown, ValueMember is an item's value (the item
''' itself when empty).</summary>
Public Class prCombo
    Inherits prTextBase

    Private ReadOnly cmb As ComboBox

    Public Property AceitaAcentos As Boolean = True
    Public Property ChaveHistorico As String = ""
    Public Property UsarHistorico As Boolean
    Public Property ColDelim As String = "|"
    Public Property ValueCol As Integer
    Public Property Tipo As CFunGen.enTipo = CFunGen.enTipo.STRING

    Public Sub New()
        Me.New(New ComboBox())
    End Sub

    Private Sub New(ByVal combo As ComboBox)
        MyBase.New(combo)
        cmb = combo
    End Sub

    Public Property DisplayMember As String
        Get
            Return cmb.DisplayMember
        End Get
        Set(ByVal value As String)
            cmb.DisplayMember = value
        End Set
    End Property

    Public Property ValueMember As String = ""

    Public Property DropDownStyle As ComboBoxStyle
        Get
            Return cmb.DropDownStyle
        End Get
        Set(ByVal value As ComboBoxStyle)
            cmb.DropDownStyle = value
        End Set
    End Property

    Public Property AutoCompleteMode As AutoCompleteMode
        Get
            Return cmb.AutoCompleteMode
        End Get
        Set(ByVal value As AutoCompleteMode)
            cmb.AutoCompleteMode = value
        End Set
    End Property

    Public Property AutoCompleteSource As AutoCompleteSource
        Get
            Return cmb.AutoCompleteSource
        End Get
        Set(ByVal value As AutoCompleteSource)
            cmb.AutoCompleteSource = value
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return cmb.MaxLength
        End Get
        Set(ByVal value As Integer)
            cmb.MaxLength = value
        End Set
    End Property

    Public Property Sorted As Boolean
        Get
            Return cmb.Sorted
        End Get
        Set(ByVal value As Boolean)
            cmb.Sorted = value
        End Set
    End Property

    Public Property SelectedIndex As Integer
        Get
            Return cmb.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            cmb.SelectedIndex = value
        End Set
    End Property

    Public Property ListIndex As Integer
        Get
            Return SelectedIndex
        End Get
        Set(ByVal value As Integer)
            SelectedIndex = value
        End Set
    End Property

    Public Property SelectedItem As Object
        Get
            Return cmb.SelectedItem
        End Get
        Set(ByVal value As Object)
            cmb.SelectedItem = value
        End Set
    End Property

    ''' <summary>-1 leaves the selection of the text as it is.</summary>
    Public Property SelectionStart As Integer
        Get
            Return cmb.SelectionStart
        End Get
        Set(ByVal value As Integer)
            If value >= 0 Then cmb.SelectionStart = value
        End Set
    End Property

    Public Property SelectionLength As Integer
        Get
            Return cmb.SelectionLength
        End Get
        Set(ByVal value As Integer)
            If value >= 0 Then cmb.SelectionLength = value
        End Set
    End Property

    Public Overrides Property [ReadOnly] As Boolean
        Get
            Return Not cmb.Enabled
        End Get
        Set(ByVal value As Boolean)
            cmb.Enabled = Not value
        End Set
    End Property

    ''' <summary>The value of the selected item; setting it selects the item of that value.</summary>
    Public Property Value As Object
        Get
            Return ValorDoItem(cmb.SelectedItem)
        End Get
        Set(ByVal valor As Object)
            cmb.SelectedIndex = If(valor Is Nothing, -1, IndexOf(valor.ToString()))
        End Set
    End Property

    ''' <summary>Inserts the item at indice, or appends it when indice is -1.</summary>
    Public Sub AddItem(ByVal item As Object, ByVal indice As Integer)
        If indice < 0 Then
            cmb.Items.Add(item)
        Else
            cmb.Items.Insert(indice, item)
        End If
    End Sub

    ''' <summary>The index of the item whose value is valor; -1 when there is none.</summary>
    Public Function IndexOf(ByVal valor As String) As Integer
        For i As Integer = 0 To cmb.Items.Count - 1
            If String.Equals(Convert.ToString(ValorDoItem(cmb.Items(i))), valor) Then Return i
        Next
        Return -1
    End Function

    Public Sub Remove(ByVal indice As Integer)
        cmb.Items.RemoveAt(indice)
    End Sub

    Public Sub Clear()
        cmb.Items.Clear()
    End Sub

    Private Function ValorDoItem(ByVal item As Object) As Object
        If item Is Nothing OrElse String.IsNullOrEmpty(ValueMember) Then Return item
        Dim p As Reflection.PropertyInfo = item.GetType().GetProperty(ValueMember,
            Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Return If(p Is Nothing, item, p.GetValue(item, Nothing))
    End Function
End Class

''' <summary>Choice of a Brazilian UF; Text and Value are the UF chosen ("" for none).</summary>
Public Class prUF
    Inherits prCombo

    Public Property MostrarUfEstrangeira As Boolean
    Public Property MostrarUFsRENAINF As Boolean

    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDownList
        For Each uf As String In Split(",AC,AL,AM,AP,BA,CE,DF,ES,GO,MA,MG,MS,MT,PA,PB,PE,PI,PR,RJ,RN,RO,RR,RS,SC,SE,SP,TO", ",")
            AddItem(uf, -1)
        Next
    End Sub
End Class
