''' <summary>
''' Builds a read-only detail view, at run time, of one inspection taken from a web-service record;
''' the only other logic is a button that closes the containing form. The constructor walks the
''' record's history array and keeps only the entries whose internal number equals the record's own.
''' The first such entry creates a GroupBox with a header row showing the code, opening date and
''' type. Each entry is then laid out under that header according to its destination type 1, 2 or 3,
''' and each section heading appears once per group. Two running offsets drive the layout:
''' alturaControles for positions inside the group box and alturaFinal for a spacer label on the
''' form.
''' </summary>
Public Class frmDetalhesDestinoFisc
    ''' <summary>
    ''' InitializeComponent must run first because Me.Font and btnFechar come from the designer. If
    ''' historicoFiscalizacao is Nothing, no group box is added and the form gets only the spacer
    ''' label.
    ''' </summary>
    Sub New(ByRef fiscalizacaoEDWS As FiscalizacaoWS.fiscalizacaoED)

        InitializeComponent()
        ' Declared outside the loop but created fresh for each group header, and added to the
        ' group only after the optional origin list.
        Dim labelTipoFiscalizacao As Label
        Dim objGroupBox As GroupBox

        ' i walks the history entries and h walks one entry's evaluation array.
        Dim i, h As Integer
        ' A single bold font object is shared by the three section headings.
        Dim fontBold As New Font(Me.Font, FontStyle.Bold)


        ' NovoGrupo marks that the next detail row is the first in the current group, which
        ' changes the vertical step it gets. The three Novo* flags make each section heading
        ' appear once per group; all four are reset whenever a new group starts.
        Dim NovoGrupo As Boolean = True
        Dim NovoPendencia As Boolean
        Dim NovoApontamento As Boolean
        Dim NovoInfracao As Boolean

        ' Starts at 190 but is reset to 15 as soon as a matching entry opens a group, so 190 only
        ' survives when nothing matches; the spacer then lands at 220.
        Dim alturaFinal As Integer = 190
        Dim alturaControles As Integer

        ' A -1 sentinel makes the first matching entry always open a group, as long as no real
        ' internal number is -1.
        Dim nroIntFiscalizacao As Integer = -1

        ' Placeholder so objGroupBox is never Nothing; this instance is never added to the form.
        objGroupBox = New GroupBox()

        If Not IsNothing(fiscalizacaoEDWS.historicoFiscalizacao) Then
            For i = 0 To fiscalizacaoEDWS.historicoFiscalizacao.Length - 1
                ' Entries from other inspections are skipped entirely. Every entry that passes has
                ' the same number, so the test below is true only for the first match, and at most
                ' one group box is ever added.
                If fiscalizacaoEDWS.historicoFiscalizacao(i).nroIntFiscalizacao = fiscalizacaoEDWS.nroIntFiscalizacao Then
                    ' Starts a new group: flags and both offsets are reset, and the header row is
                    ' built at alturaControles = 15.
                    If nroIntFiscalizacao <> fiscalizacaoEDWS.historicoFiscalizacao(i).nroIntFiscalizacao Then
                        NovoPendencia = True
                        NovoApontamento = True
                        NovoInfracao = True
                        NovoGrupo = True

                        nroIntFiscalizacao = fiscalizacaoEDWS.historicoFiscalizacao(i).nroIntFiscalizacao
                        alturaFinal = 15
                        alturaControles = 15

                        objGroupBox = New GroupBox()
                        ' The group box sits at x 8, y 15 on the form; its children use
                        ' alturaControles, which is relative to the box.
                        objGroupBox.Location = New Point(8, alturaFinal)
                        Me.Controls.Add(objGroupBox)

                        Dim labelCodFiscalizacao As New Label()
                        labelCodFiscalizacao.Text = "Cod. Fiscalização: "
                        labelCodFiscalizacao.Location = New Point(8, alturaControles)
                        labelCodFiscalizacao.AutoSize = True
                        objGroupBox.Controls.Add(labelCodFiscalizacao)

                        Dim labelCodigoFisc As New Label()
                        ' Left-pads the sequence number with zeros to six digits, e.g. 42 becomes
                        ' "000042", so the label reads year + "/" + "000042". Longer numbers are
                        ' left as they are.
                        Dim cod As String = fiscalizacaoEDWS.historicoFiscalizacao(i).seqCodFisc.ToString
                        While cod.Length < 6
                            cod = "0" + cod
                        End While
                        labelCodigoFisc.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).anoCodFisc.ToString + "/" + cod
                        labelCodigoFisc.Location = New Point(100, alturaControles)
                        labelCodigoFisc.AutoSize = True
                        objGroupBox.Controls.Add(labelCodigoFisc)

                        Dim labelDataAbertura As New Label()
                        labelDataAbertura.Text = "Data Abertura: "
                        labelDataAbertura.Location = New Point(200, alturaControles)
                        labelDataAbertura.AutoSize = True
                        objGroupBox.Controls.Add(labelDataAbertura)

                        Dim labelDthAbertura As New Label()
                        ' Opening date shown as day/month/four-digit year.
                        labelDthAbertura.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).dthAbertura.ToString("dd/MM/yyyy")
                        labelDthAbertura.Location = New Point(280, alturaControles)
                        labelDthAbertura.AutoSize = True
                        objGroupBox.Controls.Add(labelDthAbertura)

                        Dim labelTipoFisc As New Label()
                        labelTipoFisc.Text = "Tipo: "
                        labelTipoFisc.Location = New Point(360, alturaControles)
                        labelTipoFisc.AutoSize = True
                        objGroupBox.Controls.Add(labelTipoFisc)

                        labelTipoFiscalizacao = New Label()
                        ' The type text comes from a domain lookup keyed by the domain name and
                        ' the entry's type code.
                        labelTipoFiscalizacao.Text = pTrataBD.DescrDominio("TIPO_FISCALIZACAO", fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoFiscalizacao)
                        labelTipoFiscalizacao.Location = New Point(390, alturaControles)
                        labelTipoFiscalizacao.AutoSize = True
                        ' For type code 2 the expedient description is appended after " - ".
                        ' Expedient codes 3 and 4 also add a row listing the origin inspections
                        ' below the header.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoFiscalizacao = 2 Then
                            labelTipoFiscalizacao.Text = labelTipoFiscalizacao.Text + " - " + pTrataBD.DescrDominio("TIPO_EXPEDIENTE", fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente)

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente = 3 Or fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente = 4 Then
                                ' Moves down 20 px so the origin row sits under the header row.
                                alturaControles = alturaControles + 20
                                Dim labelFiscOrigem As New Label()
                                labelFiscOrigem.Location = New Point(8, alturaControles)
                                labelFiscOrigem.Text = "Fiscalizações de origem:"
                                labelFiscOrigem.AutoSize = True
                                objGroupBox.Controls.Add(labelFiscOrigem)


                                Dim lstFisc As New ListBox()

                                ' The list is placed right of its caption, using the caption's
                                ' Width as it stands at this moment.
                                lstFisc.Location = New Point(8 + labelFiscOrigem.Width, alturaControles)

                                ' Without evaluations the list stays empty and is still added,
                                ' with the 30 px height below.
                                If fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED IsNot Nothing Then
                                    For h = 0 To fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED.Length - 1
                                        ' Builds each origin code as year + "/" + six-digit
                                        ' sequence and adds it only once, so several evaluations
                                        ' that point to the same origin produce one list item.
                                        If Not lstFisc.Items.Contains(CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(h).anoCodFiscOrigem) + "/" + Format(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(h).seqCodFiscOrigem, "000000")) Then
                                            lstFisc.Items.Add(CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(h).anoCodFiscOrigem) + "/" + Format(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(h).seqCodFiscOrigem, "000000"))
                                        End If
                                    Next
                                End If

                                ' Exactly one item gets a 17 px list; zero or several items get 30
                                ' px, which scrolls. alturaControles advances by the same height
                                ' so the detail rows start below the list.
                                If lstFisc.Items.Count = 1 Then
                                    lstFisc.Height = 17
                                    alturaControles = alturaControles + 17
                                Else
                                    lstFisc.Height = 30
                                    alturaControles = alturaControles + 30
                                End If

                                lstFisc.Width = 90
                                objGroupBox.Controls.Add(lstFisc)
                            End If

                        End If
                        ' Its Location was set to the header row's y before the origin row moved
                        ' alturaControles, so it still shows on the header line.
                        objGroupBox.Controls.Add(labelTipoFiscalizacao)
                        ' AutoSize lets the group box and the form grow to fit the controls added
                        ' later; no explicit heights are computed.
                        objGroupBox.AutoSize = True
                        Me.AutoSize = True
                    End If

                    ' Destination type 1 is laid out as heading, item row, optional evaluation and
                    ' deadline row, then a description box.
                    If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then

                        ' The first row in a group sits 20 px below the header. Later rows step 65
                        ' px, which clears the previous 60 px description box plus a 5 px gap.
                        ' Worked example: header at 15, the first row moves to 35, the heading at
                        ' 35 pushes to 55, the item at 55, the evaluation at 71, and the
                        ' description box spans 87 to 147; the next entry starts at 152.
                        If NovoGrupo = False Then
                            alturaFinal = alturaFinal + 75
                            alturaControles = alturaControles + 65
                        Else
                            alturaControles = alturaControles + 20
                            NovoGrupo = False
                        End If

                        ' The heading is written only for the first type-1 entry of the group and
                        ' takes 20 px.
                        If NovoPendencia Then
                            Dim labelPendencia As New Label()
                            labelPendencia.Text = "PENDÊNCIAS"
                            labelPendencia.Location = New Point(8, alturaControles)
                            labelPendencia.AutoSize = True
                            labelPendencia.Font = fontBold
                            objGroupBox.Controls.Add(labelPendencia)
                            NovoPendencia = False
                            alturaFinal = alturaFinal + 20
                            alturaControles = alturaControles + 20
                        End If

                        ' Starts from the item description and overwrites it with whichever
                        ' identifier is set, checked in this order. The last match wins, so an
                        ' authorization number beats both process numbers, and those beat RENACH.
                        Dim descricaoItem As String
                        descricaoItem = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoItemFiscalizado

                        ' VB string comparison treats Nothing as equal to "", so a missing RENACH
                        ' value also leaves the description unchanged.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc <> "" Then
                            descricaoItem = "RENACH: " + fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt > 0 Then
                            descricaoItem = "AUTORIZAÇÃO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt)
                        End If

                        Dim labelitem As New Label()
                        ' For these three group names the group name comes first; for any other
                        ' group the item comes first. All parts are joined with "/ ".
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Verificações") Or
                                fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Fiscalização Geral") Or
                                fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Pesquisa de Satisfação") Then
                            labelitem.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        Else
                            labelitem.Text = descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        End If

                        ' The item row is drawn at the current offset; the step to the next row
                        ' comes from the evaluation or description blocks below.
                        labelitem.Location = New Point(8, alturaControles)
                        labelitem.AutoSize = True
                        objGroupBox.Controls.Add(labelitem)


                        ' Entries whose evaluation is "Denúncia" get no evaluation row and no
                        ' extra 16 px, so the deadline label shares the item row.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao <> "Denúncia" Then
                            alturaFinal = alturaFinal + 16
                            alturaControles = alturaControles + 16

                            Dim labelAvaliacao As New Label()
                            labelAvaliacao.Text = "Avaliação: "
                            labelAvaliacao.Location = New Point(8, alturaControles)
                            labelAvaliacao.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao)


                            Dim labelAvaliacao2 As New Label()
                            labelAvaliacao2.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao
                            ' The value column starts at x 75, the same column as the description
                            ' box.
                            labelAvaliacao2.Location = New Point(75, alturaControles)
                            labelAvaliacao2.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao2)
                        End If

                        ' Always true inside this block. The deadline goes at x 200 on the same
                        ' row as the evaluation label, or on the item row when that label is
                        ' skipped.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then
                            Dim labelDataLimite As New Label()
                            Dim dthLimitePendengia As String
                            ' The deadline is shown as the text it converts to, without any date
                            ' formatting.
                            dthLimitePendengia = fiscalizacaoEDWS.historicoFiscalizacao(i).dthLimitePendencia
                            labelDataLimite.Text = "Data Limite:  " + dthLimitePendengia
                            labelDataLimite.Location = New Point(200, alturaControles)
                            labelDataLimite.AutoSize = True
                            objGroupBox.Controls.Add(labelDataLimite)
                        End If

                        ' A further 16 px places the description below the evaluation or deadline
                        ' row.
                        alturaFinal = alturaFinal + 16
                        alturaControles = alturaControles + 16

                        Dim labelDescricao As New Label()
                        labelDescricao.Text = "Descrição: "
                        labelDescricao.Location = New Point(8, alturaControles)
                        labelDescricao.AutoSize = True
                        objGroupBox.Controls.Add(labelDescricao)

                        Dim textDescricao As New TextBox()
                        ' A read-only multiline box with a vertical scrollbar, 430 by 60, holds
                        ' the free-text description. Its 60 px height is what the 65 px step for
                        ' the next entry allows for.
                        textDescricao.ReadOnly = True
                        textDescricao.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricao
                        textDescricao.Multiline = True
                        textDescricao.Size = New Point(430, 60)
                        textDescricao.ScrollBars = ScrollBars.Vertical
                        textDescricao.Location = New Point(75, alturaControles)
                        textDescricao.AutoSize = True

                        objGroupBox.Controls.Add(textDescricao)

                        objGroupBox.AutoSize = True

                    End If

                    ' Destination type 2 uses the same layout as type 1 with an "APONTAMENTOS"
                    ' heading and the same 20/65 px entry spacing.
                    If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 2 Then

                        If NovoGrupo = False Then
                            alturaFinal = alturaFinal + 75
                            alturaControles = alturaControles + 65
                        Else
                            alturaControles = alturaControles + 20
                            NovoGrupo = False
                        End If


                        ' This heading advances only 16 px, where the other two headings advance
                        ' 20.
                        If NovoApontamento Then
                            Dim labelApontamento As New Label()
                            labelApontamento.Text = "APONTAMENTOS"
                            labelApontamento.Location = New Point(8, alturaControles)
                            labelApontamento.AutoSize = True
                            labelApontamento.Font = fontBold
                            objGroupBox.Controls.Add(labelApontamento)
                            NovoApontamento = False
                            alturaFinal = alturaFinal + 16
                            alturaControles = alturaControles + 16
                        End If

                        ' The same override order as in the type 1 block: the last identifier that
                        ' is set replaces the item description.
                        Dim descricaoItem As String
                        descricaoItem = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoItemFiscalizado

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc <> "" Then
                            descricaoItem = "RENACH: " + fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt > 0 Then
                            descricaoItem = "AUTORIZAÇÃO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt)
                        End If


                        Dim labelItemApontamento As New Label()
                        ' The same rule as above decides whether the group name or the item leads
                        ' the label text.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Verificações") Or _
                               fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Fiscalização Geral") Or _
                               fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Pesquisa de Satisfação") Then
                            labelItemApontamento.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        Else
                            labelItemApontamento.Text = descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        End If

                        labelItemApontamento.Location = New Point(8, alturaControles)
                        labelItemApontamento.AutoSize = True
                        objGroupBox.Controls.Add(labelItemApontamento)

                        ' "Denúncia" entries skip the evaluation row here as well.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao <> "Denúncia" Then
                            alturaFinal = alturaFinal + 16
                            alturaControles = alturaControles + 16
                            Dim labelAvaliacao As New Label()
                            labelAvaliacao.Text = "Avaliação: "
                            labelAvaliacao.Location = New Point(8, alturaControles)
                            labelAvaliacao.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao)


                            Dim labelAvaliacao2 As New Label()
                            labelAvaliacao2.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao
                            labelAvaliacao2.Location = New Point(75, alturaControles)
                            labelAvaliacao2.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao2)
                        End If
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then
                            Dim labelDataLimite As New Label()
                            Dim dthLimitePendengia As String
                            dthLimitePendengia = fiscalizacaoEDWS.historicoFiscalizacao(i).dthLimitePendencia
                            labelDataLimite.Text = "Data Limite:  " + dthLimitePendengia
                            labelDataLimite.Location = New Point(200, alturaControles)
                            labelDataLimite.AutoSize = True
                            objGroupBox.Controls.Add(labelDataLimite)
                        End If

                        ' Moves below the evaluation row, or below the item row when it was
                        ' skipped, for the description box.
                        alturaFinal = alturaFinal + 16
                        alturaControles = alturaControles + 16

                        Dim labelDescricao As New Label()
                        labelDescricao.Text = "Descrição: "
                        labelDescricao.Location = New Point(8, alturaControles)
                        labelDescricao.AutoSize = True
                        objGroupBox.Controls.Add(labelDescricao)

                        ' Same 430 by 60 read-only box as in the other sections, so the 65 px step
                        ' stays valid.
                        Dim textDescricao As New TextBox()
                        textDescricao.ReadOnly = True
                        textDescricao.Multiline = True
                        textDescricao.Size = New Point(430, 60)
                        textDescricao.ScrollBars = ScrollBars.Vertical
                        textDescricao.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricao
                        textDescricao.Location = New Point(75, alturaControles)
                        textDescricao.AutoSize = True
                        objGroupBox.Controls.Add(textDescricao)

                        objGroupBox.AutoSize = True

                    End If

                    ' Destination type 3 uses the same layout under an "INFRAÇÕES" heading and has
                    ' no deadline label.
                    If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 3 Then


                        If NovoGrupo = False Then
                            alturaFinal = alturaFinal + 75
                            alturaControles = alturaControles + 65
                        Else
                            alturaControles = alturaControles + 20
                            NovoGrupo = False
                        End If


                        ' Shown once per group and takes 20 px, as for the type 1 heading.
                        If NovoInfracao Then
                            Dim labelInfracao As New Label()
                            labelInfracao.Text = "INFRAÇÕES"
                            labelInfracao.Location = New Point(8, alturaControles)
                            labelInfracao.AutoSize = True
                            labelInfracao.Font = fontBold
                            objGroupBox.Controls.Add(labelInfracao)
                            NovoInfracao = False
                            alturaFinal = alturaFinal + 20
                            alturaControles = alturaControles + 20
                        End If

                        ' The same identifier override order decides the item text for
                        ' infractions.
                        Dim descricaoItem As String
                        descricaoItem = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoItemFiscalizado

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc <> "" Then
                            descricaoItem = "RENACH: " + fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd > 0 Then
                            descricaoItem = "PROCESSO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd)
                        End If

                        If fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt > 0 Then
                            descricaoItem = "AUTORIZAÇÃO: " + CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt)
                        End If

                        Dim labelItemInfracao As New Label()
                        ' The same group-name test decides the order of the parts in the
                        ' infraction label.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Verificações") Or _
                               fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Fiscalização Geral") Or _
                               fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Pesquisa de Satisfação") Then
                            labelItemInfracao.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        Else
                            labelItemInfracao.Text = descricaoItem + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo + "/ " + fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                        End If

                        labelItemInfracao.Location = New Point(8, alturaControles)
                        labelItemInfracao.AutoSize = True
                        objGroupBox.Controls.Add(labelItemInfracao)

                        ' Skipped for "Denúncia", which removes one 16 px row from the entry.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao <> "Denúncia" Then
                            alturaFinal = alturaFinal + 16
                            alturaControles = alturaControles + 16
                            Dim labelAvaliacao As New Label()
                            labelAvaliacao.Text = "Avaliação: "
                            labelAvaliacao.Location = New Point(8, alturaControles)
                            labelAvaliacao.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao)


                            Dim labelAvaliacao2 As New Label()
                            labelAvaliacao2.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao
                            labelAvaliacao2.Location = New Point(75, alturaControles)
                            labelAvaliacao2.AutoSize = True
                            objGroupBox.Controls.Add(labelAvaliacao2)
                        End If
                        ' Steps to the description row; the box placed there spans 60 px.
                        alturaFinal = alturaFinal + 16
                        alturaControles = alturaControles + 16
                        Dim labelDescricao As New Label()
                        labelDescricao.Text = "Descrição: "
                        labelDescricao.Location = New Point(8, alturaControles)
                        labelDescricao.AutoSize = True
                        objGroupBox.Controls.Add(labelDescricao)

                        Dim textDescricao As New TextBox()
                        textDescricao.ReadOnly = True
                        textDescricao.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricao
                        textDescricao.Multiline = True
                        textDescricao.Size = New Point(430, 60)
                        textDescricao.ScrollBars = ScrollBars.Vertical
                        textDescricao.Location = New Point(75, alturaControles)
                        textDescricao.AutoSize = True
                        objGroupBox.Controls.Add(textDescricao)

                        objGroupBox.AutoSize = True
                    End If
                End If
            Next
        End If
        ' alturaFinal is not used inside the group box; it only sets where this empty spacer label
        ' goes on the auto-sized form, 30 px past the accumulated value.
        alturaFinal = alturaFinal + 30
        Dim labelEspaco As New Label()
        labelEspaco.Location = New Point(75, alturaFinal)
        Me.Controls.Add(labelEspaco)

        ' Two passes: the first finds the widest group box and the second sets every group box to
        ' that width, so stacked boxes line up on the right edge.
        Dim maiorWidth As Integer = 0
        Dim control As Control

        For Each control In Me.Controls
            ' Matches by the runtime class name, upper-cased, so only controls whose class is
            ' exactly GroupBox are measured and resized.
            If UCase(TypeName(control)) = UCase("GroupBox") Then
                If maiorWidth < control.Width Then
                    maiorWidth = control.Width
                End If
            End If
        Next control

        For Each control In Me.Controls
            If UCase(TypeName(control)) = UCase("GroupBox") Then
                control.Width = maiorWidth
            End If
        Next control

    End Sub

    ''' <summary>
    ''' Closes the containing form, not this one, so this form is expected to be shown embedded
    ''' inside another form.
    ''' </summary>
    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.ParentForm.Close()
    End Sub
End Class
