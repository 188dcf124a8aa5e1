' Declares the designer half of a Windows Forms search form: fields for its controls, spread over
' tab pages with date-range text boxes, combos and radio-button panels, plus a few shared values
' and disposal. WithEvents fields let Handles clauses in other partial parts attach to these
' controls. Dispose frees the component container before handing off to the base form.
Imports RhDll.Compartilhados.LimpaTela
Imports RhDll.Compartilhados.ConsultaUsuarioComum
Imports JalsaRia.Modulo
Imports RhDll.ConexaoClientWS
Imports RhDll.Compartilhados
Imports RhDll.Compartilhados.DATASEGURA
Imports PRILAREN.GlobaisFrmPesquisaPen

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-visual components; Dispose releases it only when it was created and the
    ''' call comes from explicit disposal.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents tabCriterios As System.Windows.Forms.TabControl
    Friend WithEvents tpgIdentificacao As System.Windows.Forms.TabPage
    Friend WithEvents txtDtInicialMigracao As JalsaRia.prTextBox
    Friend WithEvents txtDtFinalMigracao As JalsaRia.prTextBox
    Friend WithEvents cmbCodProcPen As JalsaRia.prCombo
    Friend WithEvents btnPesqCondutor As JalsaRia.prButton
    Friend WithEvents txtCodutor As JalsaRia.prTextBox
    Friend WithEvents tpgCriterios As System.Windows.Forms.TabPage
    Friend WithEvents cboOrigem As JalsaRia.prCombo
    Friend WithEvents cboTPP As JalsaRia.prCombo
    ''' <summary>
    ''' Radio buttons inside one container are mutually exclusive in WinForms, so each panel keeps
    ''' its "current" and "period" options as a pair and apart from the other panels' pairs.
    ''' </summary>
    Friend WithEvents pnlCritEtapaEvento As System.Windows.Forms.Panel
    Friend WithEvents optPeriodoEtapa As System.Windows.Forms.RadioButton
    Friend WithEvents optAtualEtapa As System.Windows.Forms.RadioButton
    Friend WithEvents cboEvento As JalsaRia.prCombo
    Friend WithEvents cboEtapa As JalsaRia.prCombo
    Friend WithEvents txtDtEtapaFinal As JalsaRia.prTextBox
    Friend WithEvents txtDtEtapaInicial As JalsaRia.prTextBox
    Friend WithEvents pnlCritSituacao As System.Windows.Forms.Panel
    Friend WithEvents optPeriodoSituacao As System.Windows.Forms.RadioButton
    Friend WithEvents optAtualSituacao As System.Windows.Forms.RadioButton
    Friend WithEvents txtDtSituacaoFinal As JalsaRia.prTextBox
    Friend WithEvents txtDtSituacaoInicial As JalsaRia.prTextBox
    Friend WithEvents cboSituacaoProcesso As JalsaRia.prCombo
    Friend WithEvents pnlCritStatus As System.Windows.Forms.Panel
    Friend WithEvents cboMotCancelamento As JalsaRia.prCombo
    Friend WithEvents cboMotEncerramento As JalsaRia.prCombo
    Friend WithEvents optAtualStatus As System.Windows.Forms.RadioButton
    Friend WithEvents optPeriodoStatus As System.Windows.Forms.RadioButton
    Friend WithEvents txtDtStatusFinal As JalsaRia.prTextBox
    Friend WithEvents txtDtStatusInicial As JalsaRia.prTextBox
    Friend WithEvents cboStatusAtual As JalsaRia.prCombo
    Friend WithEvents cboCriterio As JalsaRia.prCombo
    Friend WithEvents txtDtInstFinalCRIT As JalsaRia.prTextBox
    Friend WithEvents txtDtInstInicialCRIT As JalsaRia.prTextBox
    Friend WithEvents tpgAIT As System.Windows.Forms.TabPage
    Friend WithEvents txtSerieAIT As JalsaRia.prTextBox
    Friend WithEvents txtDtInstFinalAIT As JalsaRia.prTextBox
    Friend WithEvents txtDtInstInicialAIT As JalsaRia.prTextBox
    ''' <summary>
    ''' Declared with an unqualified type, so the name resolves through the Imports at the top.
    ''' </summary>
    Friend WithEvents prLocalizaOrgao As prLocalizaOrgao
    Friend WithEvents tpgProtocolo As System.Windows.Forms.TabPage
    Friend WithEvents txtNroProtocolo As JalsaRia.prTextBox
    Friend WithEvents tgpCondutor As System.Windows.Forms.TabPage
    Friend WithEvents ucDocumento As ucPesquisarIndividuoDocumento
    Friend WithEvents tgpInfPessoais As System.Windows.Forms.TabPage
    Friend WithEvents ucInfoPessoais As ucPesquisarIndividuoInfoPessoais

#Region "Atributos da Classe"

    ''' <summary>
    ''' A constant of 50, fixed at compile time and not changeable at run time.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Defaults to 0 until some code assigns it.
    ''' </summary>
    Private mlCodIndiv As Long 'código que identifica o condutor na tabela de pessoas
    ''' <summary>
    ''' Stays Nothing until some code assigns a condutor record.
    ''' </summary>
    Private moCondutor As ZALVORO.GpnCondutorWS.condutorGpnED

#End Region

    ''' <summary>
    ''' Marks Dispose as non-user code, so the debugger steps over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's Dispose run even if disposing the components throws.
        Try
            ' AndAlso short-circuits, so components is neither checked nor touched when disposing
            ' is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

#Region "Enums"

#End Region

#Region "Validação"

#Region "Filtros"

#Region "Critérios"

#End Region

#End Region

#Region "Importa Protocolo"

#End Region

#Region "Importa CadIndi"

#End Region

#End Region
