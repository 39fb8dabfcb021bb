' Declares the controls of a contract maintenance form as designer-managed fields, together with a
' disposal override and private state for two SOAP web-service clients and a string mode value. A
' tab control with general, credit and agent/debtor pages is declared alongside group boxes for
' plate, contract, installment, credit-release, consortium, agent and debtor fields. Each control
' is a Friend WithEvents field, so event handlers can bind to it through Handles clauses. The
' client fields come from System.ServiceModel, so a form instance can keep one client per service
' for its whole lifetime.
Imports System.ServiceModel
Imports PRInfraStr.WS
''' Classe parcial do formulário
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmContratoManutencao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees the base class disposal runs even if releasing the component
        ' container throws.
        Try
            ' The components container is released only on explicit disposal, not from the
            ' finalizer path. The Nothing check covers a form whose designer never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs for both values of disposing, so the base Form always gets to release its
            ' window handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this is WithEvents, assigning a new tab control to the field moves every Handles
    ''' binding to the new instance.
    ''' </summary>
    Friend WithEvents tabContratoManutencao As System.Windows.Forms.TabControl
    Friend WithEvents tabGeral As System.Windows.Forms.TabPage
    Friend WithEvents tabCredito As System.Windows.Forms.TabPage
    Friend WithEvents tabAgenteDevedor As System.Windows.Forms.TabPage
    Friend WithEvents gbAtualizacao As System.Windows.Forms.GroupBox
    Friend WithEvents gbPlaca As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both chassis and plate controls are typed from the vehicle control namespace rather than as
    ''' generic masks, so their input rules come from those types.
    ''' </summary>
    Friend WithEvents prChassi As PRInfraStr.Controls.Veiculos.VeiChassi
    Friend WithEvents prPlaca As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents txtUfPlaca As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents gbContrato As System.Windows.Forms.GroupBox
    Friend WithEvents prValorTaxaMulta As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents cboTipoRestricao As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents prDataContrato As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPenalidade As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prValorTaxaJuroMes As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents prValorFinanciado As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents prDataAditivo As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prValorIOF As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents txtNroContrato As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents prValorTaxaMora As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents prValorTaxaContrato As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents prValorTaxaJuroAno As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents prValorComissao As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents txtIndices As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNroAditivo As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents gbParcelas As System.Windows.Forms.GroupBox
    Friend WithEvents txtQuantidade As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDataPriParc As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prValor As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents prDataUltimaParc As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents gbLiberacaoCredito As System.Windows.Forms.GroupBox
    Friend WithEvents cboLibCreditoMunicipio As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents cboUFLibCredito As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents prDataLibCredito As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents gbConsorcio As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroCota As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNroGrupo As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents gbDevedor As System.Windows.Forms.GroupBox
    Friend WithEvents gbAgente As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The next four fields still have default designer names and are typed like the named date,
    ''' value and mask fields nearby.
    ''' </summary>
    Friend WithEvents PrDataHora1 As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents PrDataHora2 As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents PrValor1 As PRInfraStr.Controls.Gerais.prValor
    Friend WithEvents PrMask1 As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The debtor and the agent each get a separate address control of the same type.
    ''' </summary>
    Friend WithEvents prEndDevedor As PRInfraStr.Controls.Enderecos.prEndereco
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents prEnderecoAgente As PRInfraStr.Controls.Enderecos.prEndereco
    Friend WithEvents txtNomeAgente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDDDAgente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTelefoneAgente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTelefoneDevedor As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDDDDevedor As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNomeDevedor As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents lblDataHora As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblObsHis As System.Windows.Forms.Label
    Friend WithEvents lblOperacao As System.Windows.Forms.Label
    Friend WithEvents pnBotoes As System.Windows.Forms.Panel
    ''' <summary>
    ''' These buttons are of the library's button type, not the standard WinForms Button.
    ''' </summary>
    Friend WithEvents btnFechar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btnAjuda As PRInfraStr.Controls.Gerais.prButton


    Friend WithEvents prDocumentoAgente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDocumentoDevedor As PRInfraStr.Controls.Gerais.prMask

#Region "Atributos"
    ''' <summary>
    ''' A ServiceModel client that enters the Faulted state cannot be reused. It must be aborted and
    ''' recreated before the next call.
    ''' </summary>
    Private mContratoWs As SngContratoWS.ContratoSoapClient
    ''' <summary>
    ''' This is a separate client type from the contract client above, so each service keeps its own
    ''' channel state.
    ''' </summary>
    Private mHistoricoWs As SngHistoricoWS.HistoricoContratoSoapClient
    ''' <summary>
    ''' As a String field, it starts as Nothing until something assigns it.
    ''' </summary>
    Private mFuncaoTela As String
#End Region

End Class
