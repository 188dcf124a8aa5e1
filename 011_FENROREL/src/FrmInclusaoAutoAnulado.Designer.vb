<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInclusaoAutoAnulado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInclusaoAutoAnulado))
        Me.txtObs = New ZALVORO.prTextoOBS
        Me.prOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtNSU = New JalsaRia.prTextBox
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.cboMotivo = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'txtObs
        '
        Me.txtObs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.Location = New System.Drawing.Point(22, 100)
        Me.txtObs.MaxLenght = 70
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ReadOnly = False
        Me.txtObs.Size = New System.Drawing.Size(500, 100)
        Me.txtObs.TabIndex = 3
        Me.txtObs.TooltipTexto = ""
        '
        'prOAT
        '
        Me.prOAT.CodOrgao = 0
        Me.prOAT.LabelText = "Órgão Autuador:"
        Me.prOAT.LeftControl = 100
        Me.prOAT.Location = New System.Drawing.Point(22, 13)
        Me.prOAT.Name = "prOAT"
        Me.prOAT.ReadOnly = True
        Me.prOAT.Size = New System.Drawing.Size(510, 27)
        Me.prOAT.TabIndex = 0
        Me.prOAT.TabStop = False
        Me.prOAT.TabStopBotao = True
        Me.prOAT.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.Nenhum
        '
        'txtNSU
        '
        Me.txtNSU.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNSU.TabelaAceitos = ""
        Me.txtNSU.TabelaNaoAceitos = ""
        Me.txtNSU.LabelText = "Nº de Série:"
        Me.txtNSU.LeftControl = 100
        Me.txtNSU.Location = New System.Drawing.Point(22, 46)
        Me.txtNSU.Mask = ""
        Me.txtNSU.MaxLength = 0
        Me.txtNSU.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNSU.Multiline = False
        Me.txtNSU.Name = "txtNSU"
        Me.txtNSU.NoBorderReadOnly = False
        Me.txtNSU.ReadOnly = True
        Me.txtNSU.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNSU.Size = New System.Drawing.Size(205, 20)
        Me.txtNSU.SomenteMaiusculas = True
        Me.txtNSU.UsarAceitosNaoAceitos = False
        Me.txtNSU.TabIndex = 1
        Me.txtNSU.TabStop = False
        Me.txtNSU.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(294, 225)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 4
        '
        'cboMotivo
        '
        Me.cboMotivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboMotivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboMotivo.ColDelim = "|"
        Me.cboMotivo.DisplayMember = ""
        Me.cboMotivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMotivo.LabelText = "Motivo:"
        Me.cboMotivo.LeftControl = 100
        Me.cboMotivo.Location = New System.Drawing.Point(22, 72)
        Me.cboMotivo.MaxLength = 0
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.ChaveHistorico = ""
        Me.cboMotivo.ReadOnly = False
        Me.cboMotivo.Size = New System.Drawing.Size(402, 21)
        Me.cboMotivo.SomenteMaiusculas = False
        Me.cboMotivo.Sorted = False
        Me.cboMotivo.TabIndex = 2
        Me.cboMotivo.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboMotivo.UsarHistorico = False
        Me.cboMotivo.ValueCol = 1
        Me.cboMotivo.ValueMember = ""
        '
        'FrmInclusaoAutoAnulado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 251)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.prOAT)
        Me.Controls.Add(Me.txtNSU)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.cboMotivo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(550, 287)
        Me.Name = "FrmInclusaoAutoAnulado"
        Me.Text = "Inclusão de AIT Anulado"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cboMotivo As JalsaRia.prCombo
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents txtNSU As JalsaRia.prTextBox
    Friend WithEvents prOAT As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtObs As ZALVORO.prTextoOBS

End Class
