<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotificarProcPenalidade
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
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.prCondutor = New JalsaRia.prTextBox
        Me.prCNH = New JalsaRia.prTextBox
        Me.prExisteRecolhimento = New JalsaRia.prTextBox
        Me.gbNotificar = New System.Windows.Forms.GroupBox
        Me.optNao = New System.Windows.Forms.RadioButton
        Me.optSim = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbNotificar.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(481, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 0
        '
        'prCondutor
        '
        Me.prCondutor.AccessibleRole = Nothing
        Me.prCondutor.AceitaAcentos = False
        Me.prCondutor.AutoCompleteMask = False
        Me.prCondutor.AutoScrollMargin = Nothing
        Me.prCondutor.AutoScrollMinSize = Nothing
        Me.prCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCondutor.BackColor = System.Drawing.Color.Transparent
        Me.prCondutor.BackgroundImage = Nothing
        Me.prCondutor.BackgroundImageLayout = Nothing
        Me.prCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondutor.BorderStyle = Nothing
        Me.prCondutor.CausesValidation = Nothing
        Me.prCondutor.ComMascara = False
        Me.prCondutor.LabelText = "Condutor: "
        Me.prCondutor.LeftControl = 80
        Me.prCondutor.LimpaQuandoZero = True
        Me.prCondutor.Location = New System.Drawing.Point(12, 12)
        Me.prCondutor.Mask = ""
        Me.prCondutor.MaxLenght = 0
        Me.prCondutor.MaxLength = 0
        Me.prCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondutor.Multiline = False
        Me.prCondutor.Name = "prCondutor"
        Me.prCondutor.NoBorderReadOnly = True
        Me.prCondutor.ReadOnly = True
        Me.prCondutor.ReadOnly_ = True
        Me.prCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCondutor.SelectedText = ""
        Me.prCondutor.SelectionLength = 0
        Me.prCondutor.SelectionStart = 0
        Me.prCondutor.Size = New System.Drawing.Size(461, 20)
        Me.prCondutor.SomenteMaiusculas = False
        Me.prCondutor.TabelaAceitos = ""
        Me.prCondutor.TabelaNaoAceitos = ""
        Me.prCondutor.TabIndex = 1
        Me.prCondutor.TextValor = 0
        Me.prCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCondutor.UsarAceitosNaoAceitos = False
        Me.prCondutor.UseWaitCursor = Nothing
        Me.prCondutor.VlrMaxDecimais = CType(0, Short)
        Me.prCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'prCNH
        '
        Me.prCNH.AccessibleRole = Nothing
        Me.prCNH.AceitaAcentos = False
        Me.prCNH.AutoCompleteMask = False
        Me.prCNH.AutoScrollMargin = Nothing
        Me.prCNH.AutoScrollMinSize = Nothing
        Me.prCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCNH.BackColor = System.Drawing.Color.Transparent
        Me.prCNH.BackgroundImage = Nothing
        Me.prCNH.BackgroundImageLayout = Nothing
        Me.prCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCNH.BorderStyle = Nothing
        Me.prCNH.CausesValidation = Nothing
        Me.prCNH.ComMascara = False
        Me.prCNH.LabelText = "CNH: "
        Me.prCNH.LeftControl = 80
        Me.prCNH.LimpaQuandoZero = True
        Me.prCNH.Location = New System.Drawing.Point(12, 38)
        Me.prCNH.Mask = ""
        Me.prCNH.MaxLenght = 0
        Me.prCNH.MaxLength = 0
        Me.prCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCNH.Multiline = False
        Me.prCNH.Name = "prCNH"
        Me.prCNH.NoBorderReadOnly = True
        Me.prCNH.ReadOnly = True
        Me.prCNH.ReadOnly_ = True
        Me.prCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCNH.SelectedText = ""
        Me.prCNH.SelectionLength = 0
        Me.prCNH.SelectionStart = 0
        Me.prCNH.Size = New System.Drawing.Size(461, 20)
        Me.prCNH.SomenteMaiusculas = False
        Me.prCNH.TabelaAceitos = ""
        Me.prCNH.TabelaNaoAceitos = ""
        Me.prCNH.TabIndex = 2
        Me.prCNH.TextValor = 0
        Me.prCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCNH.UsarAceitosNaoAceitos = False
        Me.prCNH.UseWaitCursor = Nothing
        Me.prCNH.VlrMaxDecimais = CType(0, Short)
        Me.prCNH.VlrMaxTamanho = CType(0, Short)
        '
        'prExisteRecolhimento
        '
        Me.prExisteRecolhimento.AccessibleRole = Nothing
        Me.prExisteRecolhimento.AceitaAcentos = False
        Me.prExisteRecolhimento.AutoCompleteMask = False
        Me.prExisteRecolhimento.AutoScrollMargin = Nothing
        Me.prExisteRecolhimento.AutoScrollMinSize = Nothing
        Me.prExisteRecolhimento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prExisteRecolhimento.BackColor = System.Drawing.Color.Transparent
        Me.prExisteRecolhimento.BackgroundImage = Nothing
        Me.prExisteRecolhimento.BackgroundImageLayout = Nothing
        Me.prExisteRecolhimento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prExisteRecolhimento.BorderStyle = Nothing
        Me.prExisteRecolhimento.CausesValidation = Nothing
        Me.prExisteRecolhimento.ComMascara = False
        Me.prExisteRecolhimento.LabelText = "Existe Recolhimento: "
        Me.prExisteRecolhimento.LeftControl = 120
        Me.prExisteRecolhimento.LimpaQuandoZero = True
        Me.prExisteRecolhimento.Location = New System.Drawing.Point(12, 64)
        Me.prExisteRecolhimento.Mask = ""
        Me.prExisteRecolhimento.MaxLenght = 0
        Me.prExisteRecolhimento.MaxLength = 0
        Me.prExisteRecolhimento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prExisteRecolhimento.Multiline = False
        Me.prExisteRecolhimento.Name = "prExisteRecolhimento"
        Me.prExisteRecolhimento.NoBorderReadOnly = True
        Me.prExisteRecolhimento.ReadOnly = True
        Me.prExisteRecolhimento.ReadOnly_ = True
        Me.prExisteRecolhimento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prExisteRecolhimento.SelectedText = ""
        Me.prExisteRecolhimento.SelectionLength = 0
        Me.prExisteRecolhimento.SelectionStart = 0
        Me.prExisteRecolhimento.Size = New System.Drawing.Size(461, 20)
        Me.prExisteRecolhimento.SomenteMaiusculas = False
        Me.prExisteRecolhimento.TabelaAceitos = ""
        Me.prExisteRecolhimento.TabelaNaoAceitos = ""
        Me.prExisteRecolhimento.TabIndex = 3
        Me.prExisteRecolhimento.TextValor = 0
        Me.prExisteRecolhimento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prExisteRecolhimento.UsarAceitosNaoAceitos = False
        Me.prExisteRecolhimento.UseWaitCursor = Nothing
        Me.prExisteRecolhimento.VlrMaxDecimais = CType(0, Short)
        Me.prExisteRecolhimento.VlrMaxTamanho = CType(0, Short)
        '
        'gbNotificar
        '
        Me.gbNotificar.Controls.Add(Me.optNao)
        Me.gbNotificar.Controls.Add(Me.optSim)
        Me.gbNotificar.Controls.Add(Me.Label1)
        Me.gbNotificar.Location = New System.Drawing.Point(12, 90)
        Me.gbNotificar.Name = "gbNotificar"
        Me.gbNotificar.Size = New System.Drawing.Size(461, 43)
        Me.gbNotificar.TabIndex = 4
        Me.gbNotificar.TabStop = False
        '
        'optNao
        '
        Me.optNao.AutoSize = True
        Me.optNao.Location = New System.Drawing.Point(220, 16)
        Me.optNao.Name = "optNao"
        Me.optNao.Size = New System.Drawing.Size(45, 17)
        Me.optNao.TabIndex = 2
        Me.optNao.Text = "Não"
        Me.optNao.UseVisualStyleBackColor = True
        '
        'optSim
        '
        Me.optSim.AutoSize = True
        Me.optSim.Location = New System.Drawing.Point(167, 16)
        Me.optSim.Name = "optSim"
        Me.optSim.Size = New System.Drawing.Size(42, 17)
        Me.optSim.TabIndex = 1
        Me.optSim.Text = "Sim"
        Me.optSim.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Deseja notificar o condutor?"
        '
        'frmNotificarProcPenalidade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 145)
        Me.Controls.Add(Me.gbNotificar)
        Me.Controls.Add(Me.prExisteRecolhimento)
        Me.Controls.Add(Me.prCNH)
        Me.Controls.Add(Me.prCondutor)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(574, 171)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(574, 171)
        Me.Name = "frmNotificarProcPenalidade"
        Me.ShowIcon = False
        Me.Text = "Notificar Processo Penalidade"
        Me.gbNotificar.ResumeLayout(False)
        Me.gbNotificar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prCondutor As JalsaRia.prTextBox
    Friend WithEvents prCNH As JalsaRia.prTextBox
    Friend WithEvents prExisteRecolhimento As JalsaRia.prTextBox
    Friend WithEvents gbNotificar As System.Windows.Forms.GroupBox
    Friend WithEvents optNao As System.Windows.Forms.RadioButton
    Friend WithEvents optSim As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
