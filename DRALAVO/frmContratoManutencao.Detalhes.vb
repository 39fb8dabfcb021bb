' Shows a stored contract on this form, either the current record or one history entry, and
' handles the form's close and help buttons. Detalhes fetches a contratoED through mContratoWs and
' DetalhesHistorico fetches a historicoContratoED through mHistoricoWs. Both write into the same
' controls in the same order: header, restriction, financial, credit release, agent and debtor.
' The history path also fills the operation labels. Whichever method runs last decides what is
' shown, and any exception is passed to FunGen.TrataErro.
Imports PRInfraStr
Imports PRInfraStr.Util
Imports PRInfraStr.Util.Enderecos

Imports DRALAVO.SngContratoWS
Imports DRALAVO.SngHistoricoWS

Partial Public Class frmContratoManutencao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets the contract with internal number nroIntContrato and copies it field by field into the
    ''' controls. If a step throws, filling stops there. Controls written before that step keep the
    ''' new values, and the rest keep whatever they showed before.
    ''' </summary>
    Private Sub Detalhes(ByVal nroIntContrato As Int64)

        Try
            ' The service call comes before any control is touched, so if consulta fails the form
            ' is left exactly as it was.
            Dim contrato As contratoED = mContratoWs.consulta(nroIntContrato)

            'Informações de cabeçalho 
            prPlaca.Text = contrato.placa
            prChassi.Text = contrato.chassi
            txtUfPlaca.Text = contrato.ufPlaca

            'Informações de restição 
            If Not contrato.dthContr Is Nothing Then
                ' A date is written only when the nullable value is present. When it is Nothing,
                ' the mask keeps its previous content, which may come from an earlier load.
                prDataContrato.TextMask = CDate(contrato.dthContr)
            End If

            ' A mask that reads "00/00/00" is cleared to blank. The same check follows every date
            ' mask in both loaders.
            If prDataContrato.TextMask = "00/00/00" Then prDataContrato.TextMask = ""
            ' Only the three known restriction types set the combo text. Any other value leaves
            ' the previous text in place.
            Select Case contrato.tpRestr
                Case tipoRestricaoEnum.ARREND_MERCANTIL
                    cboTipoRestricao.Text = "Arrendamento"
                Case tipoRestricaoEnum.RES_DOMINIO
                    cboTipoRestricao.Text = "Reserva de Domínio"
                Case tipoRestricaoEnum.ALIE_FIDUC
                    cboTipoRestricao.Text = "Alienação Fiduciária"
            End Select


            'Informações financeiras 
            prValorTaxaMulta.Valor = contrato.txMulta
            txtPenalidade.Text = contrato.penalidade
            prValorTaxaJuroMes.Valor = contrato.txJuroMes

            prValorFinanciado.Valor = contrato.vlrFinanciado
            prValorIOF.Valor = contrato.vlrIof
            If Not contrato.dthAditivo Is Nothing Then
                prDataAditivo.TextMask = CDate(contrato.dthAditivo)
            End If
            If prDataAditivo.TextMask = "00/00/00" Then prDataAditivo.TextMask = ""
            txtNroContrato.Text = contrato.nroContr

            prValorTaxaMora.Valor = contrato.txMora
            prValorComissao.Valor = contrato.comissao
            prValorTaxaJuroAno.Valor = contrato.txJuroAno
            prValorTaxaContrato.Valor = contrato.vlrTxContr

            txtIndices.Text = contrato.indices
            txtNroAditivo.Text = contrato.nroAdtvContr

            If Not contrato.dthVctoUltpc Is Nothing Then
                prDataUltimaParc.TextMask = CDate(contrato.dthVctoUltpc)
            End If
            If prDataUltimaParc.TextMask = "00/00/00" Then prDataUltimaParc.TextMask = ""
            If Not contrato.dthVcto1parc Is Nothing Then
                prDataPriParc.TextMask = CDate(contrato.dthVcto1parc)
            End If
            If prDataPriParc.TextMask = "00/00/00" Then prDataPriParc.TextMask = ""

            prValor.Valor = contrato.vlrParcela
            txtQuantidade.Text = contrato.qtdParc

            'Informações de administradora
            FunEnd.MontaComboMunicCep(cboLibCreditoMunicipio, contrato.ufLibCred, True, True, False)
            ' The municipality list is rebuilt for contrato.ufLibCred on the line above before
            ' this Value is set. Swapping the two steps would apply the code to the previous
            ' state's list.
            cboLibCreditoMunicipio.Value = contrato.codMunicLibCred
            cboUFLibCredito.Text = contrato.ufLibCred
            If Not contrato.dthLibCred Is Nothing Then
                prDataLibCredito.TextMask = CDate(contrato.dthLibCred)
            End If
            If prDataLibCredito.TextMask = "00/00/00" Then prDataLibCredito.TextMask = ""

            txtNroCota.Text = contrato.nroCotaCons
            txtNroGrupo.Text = contrato.nroGrpCons

            'Informações de agente financeiro 
            txtTelefoneAgente.Text = contrato.telefoneAg
            txtDDDAgente.Text = contrato.dddAg
            prDocumentoAgente.Text = contrato.cnpjAg
            txtNomeAgente.Text = contrato.nomeAg
            ' Each address part is written into the object returned by getEndereco. SetLabels is
            ' called only after all seven parts are assigned.
            prEnderecoAgente.getEndereco.Endereco = contrato.enderecoAgED.logradouro
            prEnderecoAgente.getEndereco.Nro = contrato.enderecoAgED.numero
            prEnderecoAgente.getEndereco.Compl = contrato.enderecoAgED.complemento
            prEnderecoAgente.getEndereco.Bairro = contrato.enderecoAgED.bairro
            prEnderecoAgente.getEndereco.CEP = contrato.enderecoAgED.cep
            prEnderecoAgente.getEndereco.Municipio = contrato.enderecoAgED.municipio
            prEnderecoAgente.getEndereco.UF = contrato.enderecoAgED.uf
            prEnderecoAgente.SetLabels()
            'Informações de devedor 
            txtNomeDevedor.Text = contrato.nomeFin
            txtDDDDevedor.Text = contrato.dddFin
            txtTelefoneDevedor.Text = contrato.telefoneFin
            prDocumentoDevedor.Text = contrato.cpfCnpjFin
            prEndDevedor.getEndereco.Endereco = contrato.enderecoFinED.logradouro
            prEndDevedor.getEndereco.Nro = contrato.enderecoFinED.numero
            prEndDevedor.getEndereco.Compl = contrato.enderecoFinED.complemento
            prEndDevedor.getEndereco.Bairro = contrato.enderecoFinED.bairro
            prEndDevedor.getEndereco.CEP = contrato.enderecoFinED.cep
            prEndDevedor.getEndereco.Municipio = contrato.enderecoFinED.municipio
            prEndDevedor.getEndereco.UF = contrato.enderecoFinED.uf
            prEndDevedor.SetLabels()
        Catch ex As Exception
            ' The error is handled here and the Sub returns normally, so a caller cannot tell
            ' whether loading finished.
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the same controls from the history entry nroIntHistorico, then adds who made the
    ''' change, when, which operation it was and its note. Unlike Detalhes, dates are assigned
    ''' directly with no Nothing check, and the contract date goes to Text rather than TextMask.
    ''' </summary>
    Private Sub DetalhesHistorico(ByVal nroIntHistorico As Int64)

        Try
            Dim contrato As historicoContratoED = mHistoricoWs.consulta(nroIntHistorico)

            'Informações de cabeçalho 
            prPlaca.Text = contrato.placa
            prChassi.Text = contrato.chassi
            txtUfPlaca.Text = contrato.ufPlaca

            'Informações de restição 
            prDataContrato.Text = contrato.dthContr

            ' Same restriction mapping as in Detalhes. An unknown type leaves the combo text
            ' unchanged.
            Select Case contrato.tpRestr
                Case tipoRestricaoEnum.ARREND_MERCANTIL
                    cboTipoRestricao.Text = "Arrendamento"
                Case tipoRestricaoEnum.RES_DOMINIO
                    cboTipoRestricao.Text = "Reserva de Domínio"
                Case tipoRestricaoEnum.ALIE_FIDUC
                    cboTipoRestricao.Text = "Alienação Fiduciária"
            End Select

            'Informações financeiras 
            prValorTaxaMulta.Valor = contrato.txMulta
            txtPenalidade.Text = contrato.penalidade
            prValorTaxaJuroMes.Valor = contrato.txJuroMes

            prValorFinanciado.Valor = contrato.vlrFinanciado
            prValorIOF.Valor = contrato.vlrIof
            ' Assigned without a presence check. The "00/00/00" test on the next line still blanks
            ' an all-zero mask.
            prDataAditivo.TextMask = contrato.dthAditivo
            If prDataAditivo.TextMask = "00/00/00" Then prDataAditivo.TextMask = ""
            txtNroContrato.Text = contrato.nroContr

            prValorTaxaMora.Valor = contrato.txMora
            prValorComissao.Valor = contrato.comissao
            prValorTaxaJuroAno.Valor = contrato.txJuroAno
            prValorTaxaContrato.Valor = contrato.vlrTxContr

            txtIndices.Text = contrato.indices
            txtNroAditivo.Text = contrato.nroAdtvContr
            prDataUltimaParc.TextMask = contrato.dthVctoUltpc
            If prDataUltimaParc.TextMask = "00/00/00" Then prDataUltimaParc.TextMask = ""
            prDataPriParc.TextMask = contrato.dthVcto1parc
            If prDataPriParc.TextMask = "00/00/00" Then prDataPriParc.TextMask = ""

            prValor.Valor = contrato.vlrParcela
            txtQuantidade.Text = contrato.qtdParc

            'Informações de administradora
            FunEnd.MontaComboMunicCep(cboLibCreditoMunicipio, contrato.ufLibCred, True, True, False)
            ' As in Detalhes, the Value is set only after MontaComboMunicCep has rebuilt the list
            ' for ufLibCred.
            cboLibCreditoMunicipio.Value = contrato.codMunicLibCred
            cboUFLibCredito.Text = contrato.ufLibCred
            prDataLibCredito.TextMask = contrato.dthLibCred
            If prDataLibCredito.TextMask = "00/00/00" Then prDataLibCredito.TextMask = ""

            txtNroCota.Text = contrato.nroCotaCons
            txtNroGrupo.Text = contrato.nroGrpCons

            'Informações de agente financeiro 
            txtTelefoneAgente.Text = contrato.telefoneAg
            txtDDDAgente.Text = contrato.dddAg
            prDocumentoAgente.Text = contrato.cnpjAg
            txtNomeAgente.Text = contrato.nomeAg
            prEnderecoAgente.getEndereco.Endereco = contrato.enderecoAgED.logradouro
            prEnderecoAgente.getEndereco.Nro = contrato.enderecoAgED.numero
            prEnderecoAgente.getEndereco.Compl = contrato.enderecoAgED.complemento
            prEnderecoAgente.getEndereco.Bairro = contrato.enderecoAgED.bairro
            prEnderecoAgente.getEndereco.CEP = contrato.enderecoAgED.cep
            prEnderecoAgente.getEndereco.Municipio = contrato.enderecoAgED.municipio
            prEnderecoAgente.getEndereco.UF = contrato.enderecoAgED.uf
            prEnderecoAgente.SetLabels()
            'Informações de devedor 
            txtNomeDevedor.Text = contrato.nomeFin
            txtDDDDevedor.Text = contrato.dddFin
            txtTelefoneDevedor.Text = contrato.telefoneFin
            prDocumentoDevedor.Text = contrato.cpfCnpjFin
            prEndDevedor.getEndereco.Endereco = contrato.enderecoFinED.logradouro
            prEndDevedor.getEndereco.Nro = contrato.enderecoFinED.numero
            prEndDevedor.getEndereco.Compl = contrato.enderecoFinED.complemento
            prEndDevedor.getEndereco.Bairro = contrato.enderecoFinED.bairro
            prEndDevedor.getEndereco.CEP = contrato.enderecoFinED.cep
            prEndDevedor.getEndereco.Municipio = contrato.enderecoFinED.municipio
            prEndDevedor.getEndereco.UF = contrato.enderecoFinED.uf
            prEndDevedor.SetLabels()

            'detalhes do histórico
            lblCliente.Text = contrato.codClienteInc & " - " & contrato.codOperadorInc
            ' Shows dthTransInc exactly as the service returns it, with no mask or zero-date
            ' clearing.
            lblDataHora.Text = contrato.dthTransInc
            ' tpOperacao is matched against single-letter codes. An unlisted code is still shown
            ' after a prefix, so "X" displays "Função não prevista: X".
            Select Case contrato.tpOperacao
                Case "I"
                    lblOperacao.Text = "Inclusão"
                Case "E"
                    lblOperacao.Text = "Cancelamento"
                Case "A"
                    lblOperacao.Text = "Alteração"
                Case "R"
                    lblOperacao.Text = "Certidão"
                Case "S"
                    lblOperacao.Text = "Súmula"
                Case "G"
                    lblOperacao.Text = "GAD-E"
                Case "L"
                    lblOperacao.Text = "Liberação"
                Case Else
                    lblOperacao.Text = "Função não prevista: " & contrato.tpOperacao
            End Select
            ' Written last, so if an earlier step throws, the note keeps its previous text.
            lblObsHis.Text = contrato.observacao
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub btnFechar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
        Close()
    End Sub


    Private Sub btnAjuda_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
        Try
            ' Me.ParentForm is Nothing unless this form is hosted inside another form's control
            ' tree. Any exception is caught here, so it never leaves the click handler.
            FunGen.MostraInfoPermissoes(Me.ParentForm)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
