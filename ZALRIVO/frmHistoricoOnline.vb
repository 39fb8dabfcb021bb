''' <summary>
''' Shows the history of an inspection in a form that is filled entirely by its constructor. It
''' first loads the related penalties into the dgvPenalidades grid from one of three service
''' queries, chosen by the inspection's situation and professional type. Then it walks the
''' inspection's history entries and builds one GroupBox per earlier inspection, with labels for
''' pending items and findings. Layout depends on two running Y positions, one in form coordinates
''' and one inside the current group, which must advance in step. Finally it widens every group to
''' the widest one. All four service clients are closed in a Finally block, whether or not a query
''' fails.
''' </summary>
Public Class frmHistoricoOnline

    Public Sub New()
        ' Essa chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
    End Sub

    ''' <summary>
    ''' Takes the inspection record with its history and penalties keys and builds the whole display
    ''' here, so nothing is loaded after construction. Penalties fill the grid first and the history
    ''' groups are laid out afterwards. Rows are written by index starting at 0, which assumes the
    ''' grid has no rows when this runs.
    ''' </summary>
    Public Sub New(ByRef fiscalizacaoEDWS As FiscalizacaoWS.fiscalizacaoED)

        ' Essa chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' A bold copy of the form's font, used only for the PENDÊNCIAS and APONTAMENTOS section
        ' headings.
        Dim drawFont As New Font(Me.Font, FontStyle.Bold)

        ' Every client gets the same binding from CCafGen and an endpoint looked up by service
        ' name. All four are closed in the Finally block below.
        Dim fiscalizacaoRNImplWS As New FiscalizacaoWS.FiscalizacaoRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("Fiscalizacao"))
        Dim historicoFiscalizacaoRNImplWS As New HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("HistoricoFiscalizacao"))
        Dim profissionalRNImplWS As New ProfissionalWS.ProfissionalRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("Profissional"))
        Dim dadosCredenciadoRN_WS As New DadosCredenciadoWS.DadosCredenciadoRNImplClient(CCafGen.GetBind, CCafGen.GetEndpointAddress("DadosCredenciado"))
        Dim dadosCredenciadoED As New DadosCredenciadoWS.dadosCredenciadoED

        ' True until the first detail entry of the current group has been drawn. It is set back to
        ' True each time a new group starts, and it decides whether the next entry adds a small
        ' 20-pixel gap or a full 65-pixel step past the previous description box.
        Dim primeiraFiscalizacaoExibida As Boolean = True

        ' Session data is copied onto each client before any call is made on it.
        CCafGen.gSubSetaDadosSessao(fiscalizacaoRNImplWS) : CCafGen.gSubSetaDadosSessao(historicoFiscalizacaoRNImplWS) : CCafGen.gSubSetaDadosSessao(profissionalRNImplWS) : CCafGen.gSubSetaDadosSessao(dadosCredenciadoRN_WS)

        Dim profissionalED As New ProfissionalWS.profissionalED
        ' Stays Nothing on the situation 3/6 path, so the second fill loop below is skipped there
        ' and the grid holds only the rows added by the first loop.
        Dim listaPenalidades() As ProfissionalWS.profissionalED
        Try

        ' Situation codes 3 and 6 read penalties through the DadosCredenciado service, keyed by
        ' the inspection number. Any other situation queries the Profissional service, either by
        ' identity document or by client code.
        If fiscalizacaoEDWS.codGddSituacaoFiscaliz = 3 Or fiscalizacaoEDWS.codGddSituacaoFiscaliz = 6 Then
            Dim propLista As New DadosCredenciadoWS.propriedadesLista

            dadosCredenciadoED.nroIntFiscalizacao = fiscalizacaoEDWS.nroIntFiscalizacao
            dadosCredenciadoED.nroIntFiscalizacaoSpecified = True
            ' The search sends only the inspection number as a filter, and only the first match is
            ' used.
            Dim listaDadosCred() As DadosCredenciadoWS.dadosCredenciadoED = dadosCredenciadoRN_WS.lista(dadosCredenciadoED, propLista)
            ' With no match, either Nothing or an empty array, no rows are added on this path.
            If listaDadosCred Is Nothing = False AndAlso listaDadosCred.Length > 0 Then

                dadosCredenciadoED.nroIntDadosCredenciado = listaDadosCred(0).nroIntDadosCredenciado
                dadosCredenciadoED.nroIntDadosCredenciadoSpecified = True
                ' The list result carries only the key. This second call fetches the full record,
                ' including listaPenalidadeED, and replaces the local criteria object with it.
                dadosCredenciadoED = dadosCredenciadoRN_WS.consulta(dadosCredenciadoED)

                Dim penalidadeED As New DadosCredenciadoWS.penalidadeED
                If IsNothing(dadosCredenciadoED.listaPenalidadeED) = False Then

                    ' Grid row index. It counts up from 0 in step with the rows added, which is
                    ' only correct because the grid started empty.
                    Dim i As Integer = 0

                    For Each penalidadeED In dadosCredenciadoED.listaPenalidadeED
                        'Insere a linha
                        Dim dgvPenalidades_Row As New DataGridViewRow
                        dgvPenalidades.Rows.Add(dgvPenalidades_Row)

                        dgvPenalidades.Item("tipoPenalidade", i).Value = penalidadeED.descricao

                        ' A converted date that falls in year 1, the year of a default DateTime
                        ' value, is treated as absent and its cell is left blank.
                        If CCafGen.FormataDataYYYYMMDD(penalidadeED.samdTransKgid228).Year.Equals(1) = False Then
                            ' The date and time are shown together only when both exist. If the
                            ' time is missing, the dataHora cell stays empty even though the date
                            ' is valid.
                            If IsNothing(penalidadeED.hmsTransKgid228) = False Then
                                dgvPenalidades.Item("dataHora", i).Value = CCafGen.FormataDataYYYYMMDD(penalidadeED.samdTransKgid228).ToString("dd/MM/yyyy") & " " & CCafGen.ForHora(penalidadeED.hmsTransKgid228.ToString, False)
                            End If
                        End If

                        If CCafGen.FormataDataYYYYMMDD(penalidadeED.samdImposicKgid228).Year.Equals(1) = False Then
                            dgvPenalidades.Item("dataImposicao", i).Value = CCafGen.FormataDataYYYYMMDD(penalidadeED.samdImposicKgid228).ToString("dd/MM/yyyy")
                        End If

                        ' The fine value is written unformatted, so the grid column's own format
                        ' decides how it appears.
                        dgvPenalidades.Item("valorMulta", i).Value = penalidadeED.valorMultaKgid228d

                        If CCafGen.FormataDataYYYYMMDD(penalidadeED.samdEncvincKgid228).Year.Equals(1) = False Then
                            dgvPenalidades.Item("dataInicioSuspensao", i).Value = CCafGen.FormataDataYYYYMMDD(penalidadeED.samdEncvincKgid228).ToString("dd/MM/yyyy")
                        End If

                        If CCafGen.FormataDataYYYYMMDD(penalidadeED.samdValidKgid228d).Year.Equals(1) = False Then
                            dgvPenalidades.Item("dataFimSuspensao", i).Value = CCafGen.FormataDataYYYYMMDD(penalidadeED.samdValidKgid228d).ToString("dd/MM/yyyy")
                        End If

                        dgvPenalidades.Item("descricaoMotivoPenalidade", i).Value = penalidadeED.textoKgid260

                        i += 1

                    Next '//penalidades
                End If '//isNothingDadosCredenciadoED.listaPenalidadeED

            End If '//DadosCredenciadoED

        Else
            ' Professional type 14 looks penalties up by identity document and its issuing state.
            ' Any other type looks them up by client code.
            If fiscalizacaoEDWS.tpProfisKgid206 = 14 Then '//Profissional
                Dim profissionalED_WS As New ProfissionalWS.credenciadoProfissionalED
                profissionalED_WS.k205DocIdent = fiscalizacaoEDWS.docIdentKgid205
                profissionalED_WS.k205UfDocIdent = fiscalizacaoEDWS.ufDocIdentKgid205
                listaPenalidades = profissionalRNImplWS.listaPenalidadesCredenciadoProfissional(profissionalED_WS)


            Else

                Dim credenciadoED As New ProfissionalWS.credenciadoED

                credenciadoED.k200CodCliente = fiscalizacaoEDWS.codClienteKgid200

                listaPenalidades = profissionalRNImplWS.listaPenalidadesCredenciado(credenciadoED)


            End If
        End If
        Finally
            ' These four calls run even when a query throws, so no channel stays open. After they
            ' finish, the exception still leaves the constructor and no groups are built.
            FecharCliente(fiscalizacaoRNImplWS)
            FecharCliente(historicoFiscalizacaoRNImplWS)
            FecharCliente(profissionalRNImplWS)
            FecharCliente(dadosCredenciadoRN_WS)
        End Try

        ' Same column mapping as the first loop, fed from the Profissional service's result
        ' fields. It starts again at row 0, which is consistent because only one of the two loops
        ' ever adds rows.
        If IsNothing(listaPenalidades) = False Then
            Dim i As Integer = 0

            ' Reuses the profissionalED variable declared earlier as the loop variable, so its
            ' initial New instance is simply replaced.
            For Each profissionalED In listaPenalidades
                'Insere a linha
                Dim dgvPenalidades_Row As New DataGridViewRow
                dgvPenalidades.Rows.Add(dgvPenalidades_Row)

                dgvPenalidades.Item("tipoPenalidade", i).Value = profissionalED.cafPenalidadeDescricao


                ' As above, year 1 means no date, and the time is appended only when k228HmsTrans
                ' is present.
                If CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdTrans).Year.Equals(1) = False Then
                    If IsNothing(profissionalED.k228HmsTrans) = False Then
                        dgvPenalidades.Item("dataHora", i).Value = CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdTrans).ToString("dd/MM/yyyy") & " " & CCafGen.ForHora(profissionalED.k228HmsTrans.ToString, False)
                    End If
                End If

                If CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdImposic).Year.Equals(1) = False Then
                    dgvPenalidades.Item("dataImposicao", i).Value = CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdImposic).ToString("dd/MM/yyyy")
                End If

                dgvPenalidades.Item("valorMulta", i).Value = profissionalED.k228ValorMulta
                If CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdEncvinc).Year.Equals(1) = False Then
                    dgvPenalidades.Item("dataInicioSuspensao", i).Value = CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdEncvinc).ToString("dd/MM/yyyy")
                End If

                If CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdValid).Year.Equals(1) = False Then
                    dgvPenalidades.Item("dataFimSuspensao", i).Value = CCafGen.FormataDataYYYYMMDD(profissionalED.k228SamdValid).ToString("dd/MM/yyyy")
                End If

                dgvPenalidades.Item("descricaoMotivoPenalidade", i).Value = profissionalED.cafPenalidadeTextoKgid260

                i += 1

            Next '//penalidades
        End If


        ' The first group is placed at Y 190 in form coordinates. Later groups are placed from the
        ' bottom of the previous group instead.
        Dim vLocY As Integer = 190
        ' Stays 0 until an entry has been processed. After that it holds the last group's width
        ' and acts as a flag that a previous group exists, so the next group is placed below it.
        Dim vLocX As Integer = 0
        ' The inspection number of the group being filled. It starts at -1 so the first qualifying
        ' entry always opens a group. Grouping only merges consecutive entries: if the same number
        ' reappears after a different one, a second group is created for it.
        Dim iFiscalizacaoAnterior As Integer = -1
        Dim groupFiscalizacao As New GroupBox

        Dim lblTpFiscalizacao As New Label
        If IsNothing(fiscalizacaoEDWS.historicoFiscalizacao) = False Then

            Dim pendencia As Boolean
            Dim apontamento As Boolean
            Dim vLocGY As Integer

            For i As Integer = 0 To fiscalizacaoEDWS.historicoFiscalizacao.Length - 1

                Dim nroIntFiscalizacao As Integer = fiscalizacaoEDWS.historicoFiscalizacao(i).nroIntFiscalizacao
                ' Entries belonging to the inspection being shown are skipped completely. Only
                ' other inspections get groups.
                If nroIntFiscalizacao <> fiscalizacaoEDWS.nroIntFiscalizacao Then

                    If nroIntFiscalizacao <> iFiscalizacaoAnterior Then

                        pendencia = True
                        apontamento = True
                        primeiraFiscalizacaoExibida = True
                        iFiscalizacaoAnterior = nroIntFiscalizacao

                        ' When a previous group exists, the new one starts 10 pixels below that
                        ' group's actual bottom, so its auto-sized height is respected rather than
                        ' the running vLocY total.
                        If vLocX <> 0 Then
                            vLocY = groupFiscalizacao.Location.Y + groupFiscalizacao.Height + 10
                        End If

                        ' Y inside the group for the header row. Each later row in the group is
                        ' positioned relative to this value.
                        vLocGY = 15

                        groupFiscalizacao = New GroupBox
                        groupFiscalizacao.Location = New System.Drawing.Point(8, vLocY)
                        Me.Controls.Add(groupFiscalizacao)

                        Dim lblCodFiscalizacao As New Label
                        lblCodFiscalizacao.Text = "Cod. Fiscalização: "
                        lblCodFiscalizacao.Location = New Point(8, vLocGY)
                        lblCodFiscalizacao.AutoSize = True
                        groupFiscalizacao.Controls.Add(lblCodFiscalizacao)

                        Dim lblCodFiscNro As New Label
                        Dim seq As String = fiscalizacaoEDWS.historicoFiscalizacao(i).seqCodFisc.ToString
                        ' Left-pads the sequence with zeros to six digits, so 42 becomes "000042".
                        ' Longer values are left unchanged.
                        Do While seq.Length < 6
                            seq = "0" & seq
                        Loop

                        lblCodFiscNro.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).anoCodFisc.ToString & "/" & seq
                        lblCodFiscNro.Location = New Point(100, vLocGY)
                        lblCodFiscNro.AutoSize = True
                        groupFiscalizacao.Controls.Add(lblCodFiscNro)

                        Dim lblDthAbertura As New Label
                        lblDthAbertura.Text = "Data Abertura: "
                        lblDthAbertura.Location = New Point(200, vLocGY)
                        lblDthAbertura.AutoSize = True
                        groupFiscalizacao.Controls.Add(lblDthAbertura)

                        Dim lblDthAberturaDt As New Label
                        lblDthAberturaDt.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).dthAbertura.ToString("dd/MM/yyyy")
                        lblDthAberturaDt.Location = New Point(280, vLocGY)
                        lblDthAberturaDt.AutoSize = True
                        groupFiscalizacao.Controls.Add(lblDthAberturaDt)

                        Dim lblDtTpFisc As New Label
                        lblDtTpFisc.Text = "Tipo: "
                        lblDtTpFisc.Location = New Point(360, vLocGY)
                        lblDtTpFisc.AutoSize = True
                        groupFiscalizacao.Controls.Add(lblDtTpFisc)

                        lblTpFiscalizacao = New Label
                        lblTpFiscalizacao.Text = CCafGen.pTrataBD.DescrDominio("TIPO_FISCALIZACAO", fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoFiscalizacao)
                        lblTpFiscalizacao.Location = New Point(390, vLocGY)
                        lblTpFiscalizacao.AutoSize = True

                        ' Type 2 appends the expedient description. Expedient types 3 and 4 also
                        ' add a row listing the origin inspections below the header.
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoFiscalizacao = 2 Then
                            lblTpFiscalizacao.Text &= " - " & CCafGen.pTrataBD.DescrDominio("TIPO_EXPEDIENTE", fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente)

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente = 3 Or fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoExpediente = 4 Then
                                'Verificação de Revisita ou Credenciado com Restrição

                                vLocGY += 20

                                Dim lblOrigem As New Label
                                lblOrigem.Location = New Point(8, vLocGY)
                                lblOrigem.Text = "Fiscalizações de origem:"
                                lblOrigem.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblOrigem)

                                Dim lstOrigem As New ListBox
                                ' Placed just right of the caption, using the label's width as it
                                ' stands at this point.
                                lstOrigem.Location = New Point(8 + lblOrigem.Width, vLocGY)
                                If fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED Is Nothing = False Then

                                    For l = 0 To fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED.Length - 1

                                        ' Each origin is shown as year/six-digit sequence, and the
                                        ' Contains check keeps duplicates out. For example, three
                                        ' avaliação entries that point to two distinct origins
                                        ' give two items.
                                        If lstOrigem.Items.Contains(CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(l).anoCodFiscOrigem) & "/" & Format(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(l).seqCodFiscOrigem, "000000")) = False Then
                                            lstOrigem.Items.Add(CStr(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(l).anoCodFiscOrigem) & "/" & Format(fiscalizacaoEDWS.historicoFiscalizacao(i).historicoAvaliacaoED(l).seqCodFiscOrigem, "000000"))
                                        End If
                                    Next
                                End If

                                ' One item gets a 17-pixel box. Zero or several items get 30
                                ' pixels. vLocGY advances by the same amount so the next row
                                ' clears the list.
                                If lstOrigem.Items.Count = 1 Then
                                    lstOrigem.Height = 17
                                    vLocGY += 17
                                Else
                                    lstOrigem.Height = 30
                                    vLocGY += 30
                                End If

                                lstOrigem.Width = 90
                                groupFiscalizacao.Controls.Add(lstOrigem)

                            End If
                        End If
                        groupFiscalizacao.Controls.Add(lblTpFiscalizacao)

                        ' The group grows to fit whatever is added to it later. The form grows to
                        ' fit the groups; this is set only when at least one group has been
                        ' created.
                        groupFiscalizacao.AutoSize = True
                        Me.AutoSize = True

                    End If

                    ' Destination 1 entries are drawn under PENDÊNCIAS and destination 2 under
                    ' APONTAMENTOS. Entries with indNaoExibirHistorico set are not drawn at all.
                    If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).indNaoExibirHistorico = False Then

                            ' After the first entry in a group, the step is 65 pixels inside the
                            ' group, which clears the 60-pixel description box of the previous
                            ' entry. The form-level Y advances 75. The first entry only moves 20
                            ' below the header.
                            If primeiraFiscalizacaoExibida = False Then
                                vLocY = vLocY + 75
                                vLocGY = vLocGY + 65
                            Else

                                vLocGY += 20
                                primeiraFiscalizacaoExibida = False

                            End If

                            ' The heading is drawn once per group, before its first displayed
                            ' pending item. The flag is set back to True when a new group opens.
                            If pendencia = True Then

                                Dim lblPendencia As New Label
                                lblPendencia.Text = "PENDÊNCIAS"
                                lblPendencia.Location = New Point(8, vLocGY)
                                lblPendencia.AutoSize = True
                                lblPendencia.Font = drawFont

                                groupFiscalizacao.Controls.Add(lblPendencia)
                                pendencia = False
                                vLocY = vLocY + 20
                                vLocGY = vLocGY + 20

                            End If

                            ' The identifying text is chosen by precedence: each later non-empty
                            ' field overrides the earlier ones. For example, an entry with both a
                            ' RENACH and an authorization number shows "AUTORIZAÇÃO: …".
                            Dim descrcriterio As String = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoItemFiscalizado
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc <> "" Then
                                descrcriterio = "RENACH: " & fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc
                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva > 0 Then
                                descrcriterio = "PROCESSO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva
                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd > 0 Then
                                descrcriterio = "PROCESSO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd
                            End If
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt > 0 Then
                                descrcriterio = "AUTORIZAÇÃO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt
                            End If


                            Dim lblGp As New Label
                            ' For these three group names the group name comes first in the line.
                            ' For all other groups the item identifier comes first.
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Verificações") Or fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Fiscalização Geral") Or fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Pesquisa de Satisfação") Then
                                lblGp.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo & "/ " & descrcriterio & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                            Else
                                lblGp.Text = descrcriterio & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                            End If
                            lblGp.Location = New Point(8, vLocGY)
                            lblGp.AutoSize = True
                            groupFiscalizacao.Controls.Add(lblGp)

                            ' A "Denúncia" evaluation gets no Avaliação row. In that case the data
                            ' limite label below shares the row of the group line instead.
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao <> "Denúncia" Then
                                vLocY = vLocY + 16
                                vLocGY = vLocGY + 16

                                Dim lblAv As New Label
                                lblAv.Text = "Avaliação: "
                                lblAv.Location = New Point(8, vLocGY)
                                lblAv.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblAv)

                                Dim lblTxtAv As New Label
                                lblTxtAv.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao
                                lblTxtAv.Location = New Point(75, vLocGY)
                                lblTxtAv.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblTxtAv)
                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then
                                Dim lblDataLimite As New Label
                                ' Drawn at X 200, on the same row as the evaluation, or on the
                                ' group line for a denúncia.
                                Dim strLimite As String = fiscalizacaoEDWS.historicoFiscalizacao(i).dthLimitePendencia
                                lblDataLimite.Text = "Data Limite:  " & strLimite
                                lblDataLimite.Location = New Point(200, vLocGY)
                                lblDataLimite.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblDataLimite)
                            End If

                            ' The description row starts 16 pixels lower. Its 60-pixel read-only
                            ' box is what the 65-pixel step at the next entry accounts for.
                            vLocY = vLocY + 16
                            vLocGY = vLocGY + 16
                            Dim lblDesc As New Label
                            lblDesc.Text = "Descrição: "
                            lblDesc.Location = New Point(8, vLocGY)
                            lblDesc.AutoSize = True
                            groupFiscalizacao.Controls.Add(lblDesc)

                            Dim txtDesc As New TextBox
                            txtDesc.ReadOnly = True
                            txtDesc.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricao
                            txtDesc.Multiline = True
                            txtDesc.Size = New Point(430, 60)
                            txtDesc.ScrollBars = ScrollBars.Vertical
                            txtDesc.Location = New Point(75, vLocGY)
                            txtDesc.AutoSize = True
                            groupFiscalizacao.Controls.Add(txtDesc)

                            groupFiscalizacao.AutoSize = True

                        End If
                    End If

                    ' Mirrors the destination 1 block, except that the heading reads APONTAMENTOS
                    ' and advances 16 pixels instead of 20.
                    If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 2 Then
                        If fiscalizacaoEDWS.historicoFiscalizacao(i).indNaoExibirHistorico = False Then

                            If primeiraFiscalizacaoExibida = False Then
                                vLocY = vLocY + 75
                                vLocGY = vLocGY + 65
                            Else

                                vLocGY += 20
                                primeiraFiscalizacaoExibida = False

                            End If
                            ' Drawn once per group, before its first displayed finding.
                            If apontamento = True Then

                                Dim lblApont As New Label
                                lblApont.Text = "APONTAMENTOS"
                                lblApont.Location = New Point(8, vLocGY)
                                lblApont.AutoSize = True
                                lblApont.Font = drawFont

                                groupFiscalizacao.Controls.Add(lblApont)
                                apontamento = False
                                vLocY = vLocY + 16
                                vLocGY = vLocGY + 16

                            End If

                            ' Same precedence as above: the authorization number beats the NSU,
                            ' the NSU beats the process number, the process number beats RENACH,
                            ' and RENACH beats the item description.
                            Dim descrcriterio As String = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoItemFiscalizado
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc <> "" Then
                                descrcriterio = "RENACH: " & fiscalizacaoEDWS.historicoFiscalizacao(i).formRenachKgid161Cfc
                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva > 0 Then
                                descrcriterio = "PROCESSO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nroProcessoKvin80Crva
                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd > 0 Then
                                descrcriterio = "PROCESSO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nsuKCrd100Crd
                            End If
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt > 0 Then
                                descrcriterio = "AUTORIZAÇÃO: " & fiscalizacaoEDWS.historicoFiscalizacao(i).nroAutorizaKvin245Fpt
                            End If

                            Dim lblGp As New Label
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Verificações") Or fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Fiscalização Geral") Or fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo.Equals("Pesquisa de Satisfação") Then
                                lblGp.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo & "/ " & descrcriterio & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                            Else
                                lblGp.Text = descrcriterio & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoNomeGrupo & "/ " & fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoCriterio
                            End If
                            lblGp.Location = New Point(8, vLocGY)
                            lblGp.AutoSize = True
                            groupFiscalizacao.Controls.Add(lblGp)

                            ' As above, a "Denúncia" evaluation suppresses the Avaliação row.
                            If fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao <> "Denúncia" Then
                                vLocY = vLocY + 16
                                vLocGY = vLocGY + 16

                                Dim lblAv As New Label
                                lblAv.Text = "Avaliação: "
                                lblAv.Location = New Point(8, vLocGY)
                                lblAv.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblAv)

                                Dim lblTxtAv As New Label
                                lblTxtAv.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricaoAvaliacao
                                lblTxtAv.Location = New Point(75, vLocGY)
                                lblTxtAv.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblTxtAv)

                            End If

                            If fiscalizacaoEDWS.historicoFiscalizacao(i).codGddTipoDestino = 1 Then
                                Dim lblDataLimite As New Label
                                Dim strLimite As String = fiscalizacaoEDWS.historicoFiscalizacao(i).dthLimitePendencia
                                lblDataLimite.Text = "Data Limite:  " & strLimite
                                lblDataLimite.Location = New Point(200, vLocGY)
                                lblDataLimite.AutoSize = True
                                groupFiscalizacao.Controls.Add(lblDataLimite)
                            End If

                            ' Moves down to the description row, which holds a scrollable
                            ' read-only box 60 pixels high.
                            vLocY = vLocY + 16
                            vLocGY = vLocGY + 16

                            Dim lblDesc As New Label
                            lblDesc.Text = "Descrição: "
                            lblDesc.Location = New Point(8, vLocGY)
                            lblDesc.AutoSize = True
                            groupFiscalizacao.Controls.Add(lblDesc)

                            Dim txtDesc As New TextBox
                            txtDesc.ReadOnly = True
                            txtDesc.Multiline = True
                            txtDesc.Size = New Point(430, 60)
                            txtDesc.ScrollBars = ScrollBars.Vertical
                            txtDesc.Text = fiscalizacaoEDWS.historicoFiscalizacao(i).descricao
                            txtDesc.Location = New Point(75, vLocGY)
                            txtDesc.AutoSize = True
                            groupFiscalizacao.Controls.Add(txtDesc)

                            groupFiscalizacao.AutoSize = True
                        End If
                    End If

                    ' Updated after every entry from another inspection, including hidden ones.
                    ' Once it is non-zero, the next new group is positioned from the current
                    ' group's bounds.
                    vLocX = groupFiscalizacao.Size.Width

                End If
            Next i
        End If

        ' An empty label 30 pixels past the last tracked Y. When the form is auto-sizing, this
        ' label extends the form's extent below the history.
        vLocY = vLocY + 30

        Dim lblCima As New Label
        lblCima.Location = New Point(75, vLocY)
        Me.Controls.Add(lblCima)

        Dim larguraMaior As Integer = 0
        Dim controle As Control
        ' The first pass finds the widest GroupBox. The type name is compared case-insensitively
        ' and must be exactly GroupBox, so a subclass would not match.
        For Each controle In Me.Controls
            If UCase(TypeName(controle)) = UCase("GroupBox") Then
                If larguraMaior < controle.Width Then
                    larguraMaior = controle.Width
                End If
            End If
        Next

        ' The second pass gives every group that width, so all the boxes line up on the right
        ' edge.
        For Each controle In Me.Controls
            If UCase(TypeName(controle)) = UCase("GroupBox") Then
                controle.Width = larguraMaior
            End If
        Next

    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        ' Closes the form returned by ParentForm rather than this form, so this form is expected
        ' to be hosted inside another form, which closes with it.
        Me.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' A faulted channel is aborted, because calling Close on a WCF communication object in the
    ''' Faulted state throws. Any other state is closed normally.
    ''' </summary>
    Private Sub FecharCliente(ByVal cliente As System.ServiceModel.ICommunicationObject)
        If cliente.State = System.ServiceModel.CommunicationState.Faulted Then
            cliente.Abort()
        Else
            cliente.Close()
        End If
    End Sub

End Class
