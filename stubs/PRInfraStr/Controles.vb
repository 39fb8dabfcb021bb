' Stand-in for the library PRInfraStr (see README): the labeled input controls of the DRALAVO screens, each a caption
' (LabelText, LeftControl wide) beside a real input.
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace Controls

    Public Enum TipoDigitacao
        AlphaNumerico
        Alfanumerico
        Combo
        Lista
        Texto
        Nome
        Placa
    End Enum

    ''' <summary>Base of the labeled inputs: the caption, the input beside it, and the text-box settings.</summary>
    Public Class prBaseText
        Inherits UserControl

        Public Enum UsoTabelaCaracteres
            Tabela1
            Todos
            Padrao
        End Enum

        Protected ReadOnly lblRotulo As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
        Protected ReadOnly Entrada As Control
        Private ReadOnly mDica As New ToolTip()
        Private mLeft As Single = 80
        Private mReadOnly, mNoBorderReadOnly As Boolean
        Private mBorda As BorderStyle = BorderStyle.Fixed3D

        Protected Sub New(entrada As Control)
            Me.Entrada = entrada
            Controls.Add(entrada)
            Controls.Add(lblRotulo)
            AddHandler entrada.Enter, Sub() If SelTextNoFoco AndAlso Caixa IsNot Nothing Then Caixa.SelectAll()
            Size = New Size(200, 20)
        End Sub

        Protected ReadOnly Property Caixa As TextBox
            Get
                Return TryCast(Entrada, TextBox)
            End Get
        End Property

        Public Property LabelText As String
            Get
                Return lblRotulo.Text
            End Get
            Set(value As String)
                lblRotulo.Text = value
            End Set
        End Property

        ''' <summary>Where the input starts, after the caption.</summary>
        Public Property LeftControl As Single
            Get
                Return mLeft
            End Get
            Set(value As Single)
                mLeft = value
                PerformLayout()
            End Set
        End Property

        Public Property LabelAlign As HorizontalAlignment
            Get
                Select Case lblRotulo.TextAlign
                    Case ContentAlignment.MiddleRight : Return HorizontalAlignment.Right
                    Case ContentAlignment.MiddleCenter : Return HorizontalAlignment.Center
                End Select
                Return HorizontalAlignment.Left
            End Get
            Set(value As HorizontalAlignment)
                lblRotulo.TextAlign = If(value = HorizontalAlignment.Right, ContentAlignment.MiddleRight,
                                         If(value = HorizontalAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            End Set
        End Property

        Public Property ToolTipText As String
            Get
                Return mDica.GetToolTip(Entrada)
            End Get
            Set(value As String)
                mDica.SetToolTip(Entrada, value)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(value As Boolean)
                mReadOnly = value
                If TypeOf Entrada Is TextBoxBase Then
                    CType(Entrada, TextBoxBase).ReadOnly = value
                ElseIf Not TypeOf Entrada Is Label Then
                    Entrada.Enabled = Not value
                End If
                AplicaBorda()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Entrada.Text
            End Get
            Set(value As String)
                Entrada.Text = value
            End Set
        End Property

        ''' <summary>The text as displayed, mask characters included.</summary>
        Public Overridable Property TextMask As String
            Get
                Return Entrada.Text
            End Get
            Set(value As String)
                Entrada.Text = value
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyle
            Get
                Return mBorda
            End Get
            Set(value As BorderStyle)
                mBorda = value
                AplicaBorda()
            End Set
        End Property

        ''' <summary>Drops the input's border while it is read-only.</summary>
        Public Property NoBorderReadOnly As Boolean
            Get
                Return mNoBorderReadOnly
            End Get
            Set(value As Boolean)
                mNoBorderReadOnly = value
                AplicaBorda()
            End Set
        End Property

        Private Sub AplicaBorda()
            Dim borda = If(mNoBorderReadOnly AndAlso mReadOnly, BorderStyle.None, mBorda)
            If TypeOf Entrada Is TextBoxBase Then CType(Entrada, TextBoxBase).BorderStyle = borda
            If TypeOf Entrada Is Label Then CType(Entrada, Label).BorderStyle = borda
        End Sub

        ''' <summary>Selects the whole text when the input gets the focus.</summary>
        Public Property SelTextNoFoco As Boolean

        Public Property InsertKeyMode As InsertKeyMode

        Public Property TextAlign As HorizontalAlignment
            Get
                Return If(Caixa Is Nothing, HorizontalAlignment.Left, Caixa.TextAlign)
            End Get
            Set(value As HorizontalAlignment)
                If Caixa IsNot Nothing Then Caixa.TextAlign = value
            End Set
        End Property

        Public Overridable Property MaxLength As Integer
            Get
                Return If(Caixa Is Nothing, 0, Caixa.MaxLength)
            End Get
            Set(value As Integer)
                If Caixa IsNot Nothing Then Caixa.MaxLength = If(value <= 0, Short.MaxValue, value)
            End Set
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim esquerda = CInt(mLeft)
            lblRotulo.SetBounds(0, 0, esquerda, Math.Min(Height, 21))
            lblRotulo.Visible = esquerda > 0
            Entrada.SetBounds(esquerda, 0, Math.Max(Width - esquerda, 5), AlturaEntrada())
        End Sub

        Protected Overridable Function AlturaEntrada() As Integer
            Return Height
        End Function

    End Class

    Namespace Gerais

        ''' <summary>Text input; CaracteresAceitos/CaracteresNaoAceitos filter what may be typed.</summary>
        Public Class prMask
            Inherits prBaseText

            Public Sub New()
                MyBase.New(New TextBox())
                AddHandler Caixa.KeyPress, AddressOf FiltraTecla
            End Sub

            Public Property Mask As String = ""
            Public Property CaracteresAceitos As String = ""
            Public Property CaracteresNaoAceitos As String = ""
            Public Property TabelaCaracteres As UsoTabelaCaracteres
            Public Property Tipo As TipoDigitacao

            Private Sub FiltraTecla(sender As Object, e As KeyPressEventArgs)
                If Char.IsControl(e.KeyChar) Then Return
                If CaracteresAceitos <> "" AndAlso Not CaracteresAceitos.Contains(e.KeyChar) Then e.Handled = True
                If CaracteresNaoAceitos <> "" AndAlso CaracteresNaoAceitos.Contains(e.KeyChar) Then e.Handled = True
            End Sub

            Public Property SomenteMaiusculas As Boolean
                Get
                    Return Caixa.CharacterCasing = CharacterCasing.Upper
                End Get
                Set(value As Boolean)
                    Caixa.CharacterCasing = If(value, CharacterCasing.Upper, CharacterCasing.Normal)
                End Set
            End Property

            Public Property Multiline As Boolean
                Get
                    Return Caixa.Multiline
                End Get
                Set(value As Boolean)
                    Caixa.Multiline = value
                End Set
            End Property

            Public Property AcceptsReturn As Boolean
                Get
                    Return Caixa.AcceptsReturn
                End Get
                Set(value As Boolean)
                    Caixa.AcceptsReturn = value
                End Set
            End Property

            Public Property ScrollBars As ScrollBars
                Get
                    Return Caixa.ScrollBars
                End Get
                Set(value As ScrollBars)
                    Caixa.ScrollBars = value
                End Set
            End Property

            Public Property PasswordChar As Char
                Get
                    Return Caixa.PasswordChar
                End Get
                Set(value As Char)
                    Caixa.PasswordChar = value
                End Set
            End Property

        End Class

        ''' <summary>Number input: Valor is shown with Decimais places in the current culture, blank at zero when
        ''' LimpaQuandoZero.</summary>
        Public Class prValor
            Inherits prBaseText

            Private mDecimais As Byte = 2

            Public Sub New()
                MyBase.New(New TextBox() With {.TextAlign = HorizontalAlignment.Right})
                AddHandler Caixa.Leave, Sub() Valor = Valor
            End Sub

            Public Property AutoTab As Boolean
            Public Property LimpaQuandoZero As Boolean

            Public Property Decimais As Byte
                Get
                    Return mDecimais
                End Get
                Set(value As Byte)
                    mDecimais = value
                End Set
            End Property

            Public Property Tamanho As Byte
                Get
                    Return CByte(Math.Min(MaxLength, Byte.MaxValue))
                End Get
                Set(value As Byte)
                    MaxLength = value
                End Set
            End Property

            Public Property Valor As Double
                Get
                    Dim numero As Double
                    Double.TryParse(Caixa.Text, NumberStyles.Number, CultureInfo.CurrentCulture, numero)
                    Return numero
                End Get
                Set(value As Double)
                    Caixa.Text = If(LimpaQuandoZero AndAlso value = 0, "", value.ToString("N" & mDecimais, CultureInfo.CurrentCulture))
                End Set
            End Property

        End Class

        ''' <summary>Date input: takes a date or text and shows it as dd/MM/yyyy (with the time for Comum); an all-zero
        ''' date reads "00/00/00".</summary>
        Public Class prDataHora
            Inherits prBaseText

            Public Enum TipoEstilo
                Data
                Comum
            End Enum

            Public Sub New()
                MyBase.New(New TextBox())
                AddHandler Caixa.Leave, Sub() TextMask = TextMask
            End Sub

            Public Property AutoTab As Boolean
            Public Property DataMaxima As String = ""
            Public Property DataMinima As String = ""
            Public Property ExibeCalendario As Boolean
            Public Property Obrigatorio As Boolean
            Public Property Tipo As TipoEstilo

            Public Overrides Property TextMask As String
                Get
                    Return Caixa.Text
                End Get
                Set(value As String)
                    Dim data As Date
                    If value Is Nothing OrElse value.Trim = "" Then
                        Caixa.Text = ""
                    ElseIf Date.TryParse(value, CultureInfo.CurrentCulture, DateTimeStyles.None, data) Then
                        ' A date whose date part is zero is written as its time alone ("00:00:00").
                        If Not value.Contains("/") AndAlso Not value.Contains("-") Then
                            Caixa.Text = "00/00/00"
                        Else
                            Caixa.Text = data.ToString(If(Tipo = TipoEstilo.Comum, "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy"))
                        End If
                    Else
                        Caixa.Text = value
                    End If
                End Set
            End Property

            Public Overrides Property Text As String
                Get
                    Return TextMask
                End Get
                Set(value As String)
                    TextMask = value
                End Set
            End Property

        End Class

        ''' <summary>CPF or CNPJ input: shows the number formatted; Text gives the digits alone.</summary>
        Public Class prCPFCNPJ
            Inherits prBaseText

            Public Enum TipoDocumento
                CPF
                CNPJ
            End Enum

            Private mTipo As TipoDocumento

            Public Sub New()
                MyBase.New(New TextBox())
                AddHandler Caixa.Leave, Sub() Text = Text
            End Sub

            Public Property Tipo As TipoDocumento
                Get
                    Return mTipo
                End Get
                Set(value As TipoDocumento)
                    mTipo = value
                    Text = Text
                End Set
            End Property

            Public Overrides Property Text As String
                Get
                    Return New String(Caixa.Text.Where(Function(c) Char.IsDigit(c)).ToArray())
                End Get
                Set(value As String)
                    Dim digitos = New String(If(value, "").Where(Function(c) Char.IsDigit(c)).ToArray())
                    Dim tamanho = If(mTipo = TipoDocumento.CPF, 11, 14)
                    If digitos = "" OrElse digitos.Length > tamanho Then
                        Caixa.Text = digitos
                    ElseIf mTipo = TipoDocumento.CPF Then
                        Caixa.Text = Long.Parse(digitos).ToString("000\.000\.000\-00")
                    Else
                        Caixa.Text = Long.Parse(digitos).ToString("00\.000\.000\/0000\-00")
                    End If
                End Set
            End Property

            Public Overrides Property TextMask As String
                Get
                    Return Caixa.Text
                End Get
                Set(value As String)
                    Text = value
                End Set
            End Property

        End Class

        ''' <summary>Combo whose items are "text;code" rows split on ColDelim: the first column is shown, Value is the
        ''' ValueCol column of the selected item.</summary>
        Public Class prCombo
            Inherits prBaseText

            Private ReadOnly mLinhas As New List(Of String())

            Public Event SelectedValueChanged As EventHandler

            Public Sub New()
                MyBase.New(New ComboBox())
                AddHandler Lista.SelectedIndexChanged, Sub() RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
            End Sub

            Private ReadOnly Property Lista As ComboBox
                Get
                    Return CType(Entrada, ComboBox)
                End Get
            End Property

            Public Property ColDelim As String = ";"
            Public Property ValueCol As Integer
            Public Property NomeChaveHistorico As String = ""
            Public Property UsarHistorico As Boolean
            Public Property Tipo As TipoDigitacao

            Public Sub AddItem(item As String)
                Dim colunas = item.Split(New String() {ColDelim}, StringSplitOptions.None)
                mLinhas.Add(colunas)
                Lista.Items.Add(colunas(0))
            End Sub

            Public Sub Clear()
                mLinhas.Clear()
                Lista.Items.Clear()
            End Sub

            ''' <summary>The selected item's ValueCol column (Nothing when none); setting it selects the matching item.</summary>
            Public Property Value As Object
                Get
                    Dim i = Lista.SelectedIndex
                    If i < 0 OrElse ValueCol >= mLinhas(i).Length Then Return Nothing
                    Return mLinhas(i)(ValueCol)
                End Get
                Set(value As Object)
                    Dim texto = If(value Is Nothing, "", value.ToString)
                    Lista.SelectedIndex = mLinhas.FindIndex(Function(c) ValueCol < c.Length AndAlso c(ValueCol) = texto)
                End Set
            End Property

            Public Overrides Property Text As String
                Get
                    Return Lista.Text
                End Get
                Set(value As String)
                    Lista.Text = value
                End Set
            End Property

            Public Property SomenteMaiusculas As Boolean

            Public Property DropDownStyle As ComboBoxStyle
                Get
                    Return Lista.DropDownStyle
                End Get
                Set(value As ComboBoxStyle)
                    Lista.DropDownStyle = value
                End Set
            End Property

            Public Property AutoCompleteMode As AutoCompleteMode
                Get
                    Return Lista.AutoCompleteMode
                End Get
                Set(value As AutoCompleteMode)
                    Lista.AutoCompleteMode = value
                End Set
            End Property

            Public Property AutoCompleteSource As AutoCompleteSource
                Get
                    Return Lista.AutoCompleteSource
                End Get
                Set(value As AutoCompleteSource)
                    Lista.AutoCompleteSource = value
                End Set
            End Property

            Public Property DisplayMember As String
                Get
                    Return Lista.DisplayMember
                End Get
                Set(value As String)
                    Lista.DisplayMember = value
                End Set
            End Property

            Public Property ValueMember As String
                Get
                    Return Lista.ValueMember
                End Get
                Set(value As String)
                    Lista.ValueMember = value
                End Set
            End Property

            Public Property Sorted As Boolean
                Get
                    Return Lista.Sorted
                End Get
                Set(value As Boolean)
                    Lista.Sorted = value
                End Set
            End Property

            Public Overrides Property MaxLength As Integer
                Get
                    Return Lista.MaxLength
                End Get
                Set(value As Integer)
                    Lista.MaxLength = value
                End Set
            End Property

        End Class

        ''' <summary>Button; LockFormOnClick disables its form while the click is handled.</summary>
        Public Class prButton
            Inherits Button

            Private ReadOnly mDica As New ToolTip()

            Public Property LockFormOnClick As Boolean

            Public Property ToolTipText As String
                Get
                    Return mDica.GetToolTip(Me)
                End Get
                Set(value As String)
                    mDica.SetToolTip(Me, value)
                End Set
            End Property

            Protected Overrides Sub OnClick(e As EventArgs)
                Dim formulario = FindForm()
                If Not LockFormOnClick OrElse formulario Is Nothing Then
                    MyBase.OnClick(e)
                    Return
                End If
                formulario.Enabled = False
                Try
                    MyBase.OnClick(e)
                Finally
                    formulario.Enabled = True
                End Try
            End Sub

        End Class

        ''' <summary>Multi-line remark input with an optional counter of the characters typed.</summary>
        Public Class prTextObs
            Inherits prBaseText

            Private ReadOnly lblContador As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleRight, .Visible = False}
            Private mSemLabel As Boolean

            Public Sub New()
                MyBase.New(New TextBox() With {.Multiline = True, .ScrollBars = ScrollBars.Vertical})
                Controls.Add(lblContador)
                AddHandler Caixa.TextChanged, Sub() AtualizaContador()
            End Sub

            Public Property Insert As Boolean

            Public Property AcceptsReturn As Boolean
                Get
                    Return Caixa.AcceptsReturn
                End Get
                Set(value As Boolean)
                    Caixa.AcceptsReturn = value
                End Set
            End Property

            Public Property ContadorVisivel As Boolean
                Get
                    Return lblContador.Visible
                End Get
                Set(value As Boolean)
                    lblContador.Visible = value
                    PerformLayout()
                End Set
            End Property

            ''' <summary>Hides the caption: the input takes the whole width.</summary>
            Public Property SemLabel As Boolean
                Get
                    Return mSemLabel
                End Get
                Set(value As Boolean)
                    mSemLabel = value
                    If value Then LeftControl = 0
                End Set
            End Property

            Public Overrides Property MaxLength As Integer
                Get
                    Return MyBase.MaxLength
                End Get
                Set(value As Integer)
                    MyBase.MaxLength = value
                    AtualizaContador()
                End Set
            End Property

            Private Sub AtualizaContador()
                lblContador.Text = Caixa.Text.Length & " de " & Caixa.MaxLength
            End Sub

            ' The base constructor lays the control out before this class's fields exist.
            Protected Overrides Function AlturaEntrada() As Integer
                Return If(lblContador IsNot Nothing AndAlso lblContador.Visible, Height - 18, Height)
            End Function

            Protected Overrides Sub OnLayout(e As LayoutEventArgs)
                MyBase.OnLayout(e)
                If lblContador IsNot Nothing Then lblContador.SetBounds(CInt(LeftControl), Height - 16, Math.Max(Width - CInt(LeftControl), 5), 16)
            End Sub

        End Class

    End Namespace

    Namespace Veiculos

        ''' <summary>Vehicle plate: letters and digits, upper case, 7 characters unless foreign.</summary>
        Public Class VeiPlaca
            Inherits prBaseText

            Private mEstrangeira As Boolean

            Public Sub New()
                MyBase.New(New TextBox() With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 7})
                AddHandler Caixa.KeyPress, Sub(s, e) e.Handled = Not (Char.IsControl(e.KeyChar) OrElse Char.IsLetterOrDigit(e.KeyChar))
            End Sub

            Public Property Tipo As TipoDigitacao

            Public Property Estrangeira As Boolean
                Get
                    Return mEstrangeira
                End Get
                Set(value As Boolean)
                    mEstrangeira = value
                    Caixa.MaxLength = If(value, Short.MaxValue, 7)
                End Set
            End Property

        End Class

        ''' <summary>Vehicle chassis: letters and digits (and "*" when AceitaAsterisco), upper case, 17 characters.</summary>
        Public Class VeiChassi
            Inherits prBaseText

            Public Sub New()
                MyBase.New(New TextBox() With {.CharacterCasing = CharacterCasing.Upper, .MaxLength = 17})
                AddHandler Caixa.KeyPress, Sub(s, e) e.Handled = Not (Char.IsControl(e.KeyChar) OrElse Char.IsLetterOrDigit(e.KeyChar) OrElse (AceitaAsterisco AndAlso e.KeyChar = "*"c))
            End Sub

            Public Property Tipo As TipoDigitacao
            Public Property AceitaAsterisco As Boolean

        End Class

    End Namespace

    Namespace Enderecos

        ''' <summary>The address a prEndereco shows.</summary>
        Public Class DadosEndereco
            Public Property Endereco As String
            Public Property Nro As Integer
            Public Property Compl As String
            Public Property Bairro As String
            Public Property CEP As Long
            Public Property Municipio As String
            Public Property UF As String
        End Class

        ''' <summary>Address display: getEndereco is the address object, SetLabels shows it.</summary>
        Public Class prEndereco
            Inherits prBaseText

            Public Enum EstilosDeEdicaoDeEndereco
                EndCorreios
            End Enum

            Public Enum TiposDeCapturaDeEndereco
                EndGeograficaNome
            End Enum

            Private ReadOnly mEndereco As New DadosEndereco()

            Public Sub New()
                MyBase.New(New Label() With {.AutoSize = False})
            End Sub

            Public Property EstiloEdicao As EstilosDeEdicaoDeEndereco
            Public Property TipoCapturaEndereco As TiposDeCapturaDeEndereco
            Public Property LogradouroObrigatorio As Boolean
            Public Property MostraCEPePesquisaCEP As Boolean = True
            Public Property MostrarEnderecosIncompletos As Boolean
            Public Property MostrarSomenteComBairro As Boolean
            Public Property ObrigarCodigoLogradouro As Boolean
            Public Property OptEstadualDefault As Boolean
            Public Property ReadOnlyMunicipio As Boolean

            Public ReadOnly Property getEndereco As DadosEndereco
                Get
                    Return mEndereco
                End Get
            End Property

            Public Sub SetLabels()
                With mEndereco
                    Dim linha1 = .Endereco & If(.Nro <> 0, ", " & .Nro, "") & If(String.IsNullOrEmpty(.Compl), "", " " & .Compl) &
                                 If(String.IsNullOrEmpty(.Bairro), "", " - " & .Bairro)
                    Dim linha2 = If(MostraCEPePesquisaCEP AndAlso .CEP <> 0, "CEP " & .CEP.ToString("00000\-000") & " - ", "") &
                                 .Municipio & If(String.IsNullOrEmpty(.UF), "", "/" & .UF)
                    Entrada.Text = linha1 & vbCrLf & linha2
                End With
            End Sub

        End Class

    End Namespace

End Namespace
