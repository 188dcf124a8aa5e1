Imports System.Windows.Forms
Imports JalsaRia.CFunGen
Imports PRInfraStr
Imports PRInfraStr.Util
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAutoReavaliar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoReavaliar))
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.locOFT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtSerie = New JalsaRia.prTextBox
        Me.txtMotivo = New JalsaRia.prTextBox
        Me.txtJustificativa = New ZALVORO.prTextoOBS
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(281, 195)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 4
        '
        'locOFT
        '
        Me.locOFT.CodOrgao = 0
        Me.locOFT.LabelText = "Órgão Fiscalizador:"
        Me.locOFT.LeftControl = 110
        Me.locOFT.Location = New System.Drawing.Point(13, 13)
        Me.locOFT.Name = "locOFT"
        Me.locOFT.ReadOnly = True
        Me.locOFT.Size = New System.Drawing.Size(506, 24)
        Me.locOFT.TabIndex = 0
        Me.locOFT.TabStop = False
        Me.locOFT.TabStopBotao = True
        Me.locOFT.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoFiscalizador
        '
        'txtSerie
        '
        Me.txtSerie.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerie.TabelaAceitos = ""
        Me.txtSerie.TabelaNaoAceitos = ""
        Me.txtSerie.LabelText = "Série:"
        Me.txtSerie.LeftControl = 110
        Me.txtSerie.Location = New System.Drawing.Point(13, 44)
        Me.txtSerie.Mask = ""
        Me.txtSerie.MaxLength = 0
        Me.txtSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerie.Multiline = False
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.NoBorderReadOnly = False
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerie.Size = New System.Drawing.Size(234, 20)
        Me.txtSerie.SomenteMaiusculas = True
        Me.txtSerie.UsarAceitosNaoAceitos = False
        Me.txtSerie.TabIndex = 1
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtMotivo
        '
        Me.txtMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMotivo.TabelaAceitos = ""
        Me.txtMotivo.TabelaNaoAceitos = ""
        Me.txtMotivo.LabelText = "Motivo:"
        Me.txtMotivo.LeftControl = 110
        Me.txtMotivo.Location = New System.Drawing.Point(13, 71)
        Me.txtMotivo.Mask = ""
        Me.txtMotivo.MaxLength = 30
        Me.txtMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMotivo.Multiline = False
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.NoBorderReadOnly = False
        Me.txtMotivo.ReadOnly = False
        Me.txtMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMotivo.Size = New System.Drawing.Size(463, 20)
        Me.txtMotivo.SomenteMaiusculas = True
        Me.txtMotivo.UsarAceitosNaoAceitos = False
        Me.txtMotivo.TabIndex = 2
        Me.txtMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtJustificativa
        '
        Me.txtJustificativa.LabelText = "Observação:"
        Me.txtJustificativa.Location = New System.Drawing.Point(13, 98)
        Me.txtJustificativa.MaxLenght = 1000
        Me.txtJustificativa.Name = "txtJustificativa"
        Me.txtJustificativa.ReadOnly = False
        Me.txtJustificativa.Size = New System.Drawing.Size(506, 91)
        Me.txtJustificativa.TabIndex = 3
        Me.txtJustificativa.TooltipTexto = ""
        '
        'FrmAutoReavaliar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 226)
        Me.Controls.Add(Me.txtJustificativa)
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.locOFT)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAutoReavaliar"
        Me.Text = "Reavaliação do Auto de Infração"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents locOFT As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtSerie As JalsaRia.prTextBox
    Friend WithEvents txtMotivo As JalsaRia.prTextBox
    Friend WithEvents txtJustificativa As ZALVORO.prTextoOBS
End Class
