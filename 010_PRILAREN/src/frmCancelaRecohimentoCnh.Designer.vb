<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancelaRecohimentoCnh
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
        Me.tbcSolicitacaoEvtAuto = New System.Windows.Forms.TabControl
        Me.tabSolicitacao = New System.Windows.Forms.TabPage
        Me.prMotivo = New JalsaRia.prTextBox
        Me.prSeqRecolhe = New JalsaRia.prTextBox
        Me.btnAdicionar = New JalsaRia.prButton
        Me.btnLimparSolicitacao = New JalsaRia.prButton
        Me.PrOk = New JalsaRia.prOkCancelarAjuda
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lvItems = New System.Windows.Forms.ListView
        Me.colSeqRecolhe = New System.Windows.Forms.ColumnHeader
        Me.colMotivo = New System.Windows.Forms.ColumnHeader
        Me.txtResultado = New System.Windows.Forms.TextBox
        Me.tbcSolicitacaoEvtAuto.SuspendLayout()
        Me.tabSolicitacao.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbcSolicitacaoEvtAuto
        '
        Me.tbcSolicitacaoEvtAuto.Controls.Add(Me.tabSolicitacao)
        Me.tbcSolicitacaoEvtAuto.Controls.Add(Me.TabPage1)
        Me.tbcSolicitacaoEvtAuto.Location = New System.Drawing.Point(1, 1)
        Me.tbcSolicitacaoEvtAuto.Name = "tbcSolicitacaoEvtAuto"
        Me.tbcSolicitacaoEvtAuto.SelectedIndex = 0
        Me.tbcSolicitacaoEvtAuto.Size = New System.Drawing.Size(669, 305)
        Me.tbcSolicitacaoEvtAuto.TabIndex = 2
        '
        'tabSolicitacao
        '
        Me.tabSolicitacao.Controls.Add(Me.lvItems)
        Me.tabSolicitacao.Controls.Add(Me.prMotivo)
        Me.tabSolicitacao.Controls.Add(Me.prSeqRecolhe)
        Me.tabSolicitacao.Controls.Add(Me.btnAdicionar)
        Me.tabSolicitacao.Controls.Add(Me.btnLimparSolicitacao)
        Me.tabSolicitacao.Controls.Add(Me.PrOk)
        Me.tabSolicitacao.Location = New System.Drawing.Point(4, 22)
        Me.tabSolicitacao.Name = "tabSolicitacao"
        Me.tabSolicitacao.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSolicitacao.Size = New System.Drawing.Size(661, 279)
        Me.tabSolicitacao.TabIndex = 0
        Me.tabSolicitacao.Text = "Solicitação"
        Me.tabSolicitacao.UseVisualStyleBackColor = True
        '
        'prMotivo
        '
        Me.prMotivo.AccessibleRole = Nothing
        Me.prMotivo.AceitaAcentos = True
        Me.prMotivo.AutoCompleteMask = False
        Me.prMotivo.AutoScrollMargin = Nothing
        Me.prMotivo.AutoScrollMinSize = Nothing
        Me.prMotivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMotivo.BackColor = System.Drawing.Color.Transparent
        Me.prMotivo.BackgroundImage = Nothing
        Me.prMotivo.BackgroundImageLayout = Nothing
        Me.prMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMotivo.BorderStyle = Nothing
        Me.prMotivo.CausesValidation = Nothing
        Me.prMotivo.ComMascara = False
        Me.prMotivo.LabelText = "Motivo:"
        Me.prMotivo.LeftControl = 80
        Me.prMotivo.LimpaQuandoZero = True
        Me.prMotivo.Location = New System.Drawing.Point(7, 32)
        Me.prMotivo.Mask = ""
        Me.prMotivo.MaxLenght = 0
        Me.prMotivo.MaxLength = 0
        Me.prMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMotivo.Multiline = False
        Me.prMotivo.Name = "prMotivo"
        Me.prMotivo.NoBorderReadOnly = False
        Me.prMotivo.ReadOnly = False
        Me.prMotivo.ReadOnly_ = False
        Me.prMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMotivo.SelectedText = ""
        Me.prMotivo.SelectionLength = 0
        Me.prMotivo.SelectionStart = 0
        Me.prMotivo.Size = New System.Drawing.Size(570, 20)
        Me.prMotivo.SomenteMaiusculas = False
        Me.prMotivo.TabelaAceitos = ""
        Me.prMotivo.TabelaNaoAceitos = ""
        Me.prMotivo.TabIndex = 11
        Me.prMotivo.TextValor = 0
        Me.prMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivo.UsarAceitosNaoAceitos = False
        Me.prMotivo.UseWaitCursor = Nothing
        Me.prMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'prSeqRecolhe
        '
        Me.prSeqRecolhe.AccessibleRole = Nothing
        Me.prSeqRecolhe.AceitaAcentos = True
        Me.prSeqRecolhe.AutoCompleteMask = False
        Me.prSeqRecolhe.AutoScrollMargin = Nothing
        Me.prSeqRecolhe.AutoScrollMinSize = Nothing
        Me.prSeqRecolhe.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSeqRecolhe.BackColor = System.Drawing.Color.Transparent
        Me.prSeqRecolhe.BackgroundImage = Nothing
        Me.prSeqRecolhe.BackgroundImageLayout = Nothing
        Me.prSeqRecolhe.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSeqRecolhe.BorderStyle = Nothing
        Me.prSeqRecolhe.CausesValidation = Nothing
        Me.prSeqRecolhe.ComMascara = False
        Me.prSeqRecolhe.LabelText = "Seq. Recolhe:"
        Me.prSeqRecolhe.LeftControl = 80
        Me.prSeqRecolhe.LimpaQuandoZero = True
        Me.prSeqRecolhe.Location = New System.Drawing.Point(7, 6)
        Me.prSeqRecolhe.Mask = ""
        Me.prSeqRecolhe.MaxLenght = 10
        Me.prSeqRecolhe.MaxLength = 10
        Me.prSeqRecolhe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSeqRecolhe.Multiline = False
        Me.prSeqRecolhe.Name = "prSeqRecolhe"
        Me.prSeqRecolhe.NoBorderReadOnly = False
        Me.prSeqRecolhe.ReadOnly = False
        Me.prSeqRecolhe.ReadOnly_ = False
        Me.prSeqRecolhe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSeqRecolhe.SelectedText = ""
        Me.prSeqRecolhe.SelectionLength = 0
        Me.prSeqRecolhe.SelectionStart = 0
        Me.prSeqRecolhe.Size = New System.Drawing.Size(180, 20)
        Me.prSeqRecolhe.SomenteMaiusculas = False
        Me.prSeqRecolhe.TabelaAceitos = ""
        Me.prSeqRecolhe.TabelaNaoAceitos = ""
        Me.prSeqRecolhe.TabIndex = 10
        Me.prSeqRecolhe.TextValor = 0
        Me.prSeqRecolhe.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSeqRecolhe.UsarAceitosNaoAceitos = False
        Me.prSeqRecolhe.UseWaitCursor = Nothing
        Me.prSeqRecolhe.VlrMaxDecimais = CType(0, Short)
        Me.prSeqRecolhe.VlrMaxTamanho = CType(0, Short)
        '
        'btnAdicionar
        '
        Me.btnAdicionar.Location = New System.Drawing.Point(502, 3)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(75, 23)
        Me.btnAdicionar.TabIndex = 6
        Me.btnAdicionar.Text = "Adicionar"
        Me.btnAdicionar.UseVisualStyleBackColor = True
        '
        'btnLimparSolicitacao
        '
        Me.btnLimparSolicitacao.Location = New System.Drawing.Point(583, 90)
        Me.btnLimparSolicitacao.Name = "btnLimparSolicitacao"
        Me.btnLimparSolicitacao.Size = New System.Drawing.Size(75, 23)
        Me.btnLimparSolicitacao.TabIndex = 2
        Me.btnLimparSolicitacao.Text = "Limpar"
        Me.btnLimparSolicitacao.UseVisualStyleBackColor = True
        '
        'PrOk
        '
        Me.PrOk.BackColor = System.Drawing.Color.Transparent
        Me.PrOk.CancelarEnabled = True
        Me.PrOk.CancelarText = "Cancelar"
        Me.PrOk.Location = New System.Drawing.Point(583, 3)
        Me.PrOk.Name = "PrOk"
        Me.PrOk.OKEnabled = True
        Me.PrOk.OKText = "OK"
        Me.PrOk.ReadOnly = False
        Me.PrOk.Size = New System.Drawing.Size(75, 81)
        Me.PrOk.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtResultado)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(661, 279)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Resultados"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lvItems
        '
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSeqRecolhe, Me.colMotivo})
        Me.lvItems.Location = New System.Drawing.Point(7, 58)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(570, 215)
        Me.lvItems.TabIndex = 12
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.List
        '
        'colSeqRecolhe
        '
        Me.colSeqRecolhe.Text = "Seq. Recolhe"
        '
        'colMotivo
        '
        Me.colMotivo.Text = "Motivo"
        '
        'txtResultado
        '
        Me.txtResultado.Location = New System.Drawing.Point(4, 4)
        Me.txtResultado.Multiline = True
        Me.txtResultado.Name = "txtResultado"
        Me.txtResultado.Size = New System.Drawing.Size(649, 268)
        Me.txtResultado.TabIndex = 0
        '
        'frmCancelaRecohimentoCnh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 307)
        Me.Controls.Add(Me.tbcSolicitacaoEvtAuto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(625, 336)
        Me.Name = "frmCancelaRecohimentoCnh"
        Me.Text = "Cancela Recolhimento CNH"
        Me.tbcSolicitacaoEvtAuto.ResumeLayout(False)
        Me.tabSolicitacao.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcSolicitacaoEvtAuto As System.Windows.Forms.TabControl
    Friend WithEvents tabSolicitacao As System.Windows.Forms.TabPage
    Friend WithEvents btnAdicionar As JalsaRia.prButton
    Friend WithEvents btnLimparSolicitacao As JalsaRia.prButton
    Friend WithEvents PrOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents prMotivo As JalsaRia.prTextBox
    Friend WithEvents prSeqRecolhe As JalsaRia.prTextBox
    Friend WithEvents lvItems As System.Windows.Forms.ListView
    Friend WithEvents colSeqRecolhe As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMotivo As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtResultado As System.Windows.Forms.TextBox
End Class
