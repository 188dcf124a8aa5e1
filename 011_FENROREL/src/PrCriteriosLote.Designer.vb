<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrCriteriosLote
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pnlEquipamento = New System.Windows.Forms.Panel
        Me.prLocEquipto = New FENROREL.PrLocalizaEquipto
        Me.pnlAutoInfracao = New System.Windows.Forms.Panel
        Me.txtNsu = New JalsaRia.prTextBox
        Me.prLocOrgao = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.pnlDataInfracao = New System.Windows.Forms.Panel
        Me.prDataFim = New JalsaRia.prDataHora
        Me.prDataInicio = New JalsaRia.prDataHora
        Me.pnlOperadorAnalise = New System.Windows.Forms.Panel
        Me.txtOperador = New JalsaRia.prTextBox
        Me.prCrterio = New JalsaRia.prCombo
        Me.pnlPlacaVeic = New System.Windows.Forms.Panel
        Me.prPlacaVeic = New PRInfraStr.Controls.Veiculos.VeiPlaca
        Me.pnlAgente = New System.Windows.Forms.Panel
        Me.txtAgente = New JalsaRia.prTextBox
        Me.pnlDataLavratura = New System.Windows.Forms.Panel
        Me.PrDataLavrFinal = New JalsaRia.prDataHora
        Me.PrDataLavrInicial = New JalsaRia.prDataHora
        Me.pnlEquipamento.SuspendLayout()
        Me.pnlAutoInfracao.SuspendLayout()
        Me.pnlDataInfracao.SuspendLayout()
        Me.pnlOperadorAnalise.SuspendLayout()
        Me.pnlPlacaVeic.SuspendLayout()
        Me.pnlAgente.SuspendLayout()
        Me.pnlDataLavratura.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlEquipamento
        '
        Me.pnlEquipamento.Controls.Add(Me.prLocEquipto)
        Me.pnlEquipamento.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlEquipamento.Location = New System.Drawing.Point(0, 164)
        Me.pnlEquipamento.Name = "pnlEquipamento"
        Me.pnlEquipamento.Size = New System.Drawing.Size(523, 28)
        Me.pnlEquipamento.TabIndex = 1169
        Me.pnlEquipamento.Visible = False
        '
        'prLocEquipto
        '
        Me.prLocEquipto.Cliente = Nothing
        Me.prLocEquipto.Codigo = 0
        Me.prLocEquipto.Descricao = Nothing
        Me.prLocEquipto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLocEquipto.LabelText = "Cód. Equipto:"
        Me.prLocEquipto.LeftControl = 110
        Me.prLocEquipto.Location = New System.Drawing.Point(0, 0)
        Me.prLocEquipto.Name = "prLocEquipto"
        Me.prLocEquipto.ReadOnly = False
        Me.prLocEquipto.Size = New System.Drawing.Size(523, 28)
        Me.prLocEquipto.TabIndex = 0
        '
        'pnlAutoInfracao
        '
        Me.pnlAutoInfracao.Controls.Add(Me.txtNsu)
        Me.pnlAutoInfracao.Controls.Add(Me.prLocOrgao)
        Me.pnlAutoInfracao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAutoInfracao.Location = New System.Drawing.Point(0, 111)
        Me.pnlAutoInfracao.Name = "pnlAutoInfracao"
        Me.pnlAutoInfracao.Size = New System.Drawing.Size(523, 53)
        Me.pnlAutoInfracao.TabIndex = 1170
        Me.pnlAutoInfracao.Visible = False
        '
        'txtNsu
        '
        Me.txtNsu.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNsu.TabelaAceitos = ""
        Me.txtNsu.TabelaNaoAceitos = ""
        Me.txtNsu.LabelText = "Auto de Infração:"
        Me.txtNsu.LeftControl = 110
        Me.txtNsu.Location = New System.Drawing.Point(0, 27)
        Me.txtNsu.Mask = ""
        Me.txtNsu.MaxLength = 10
        Me.txtNsu.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNsu.Multiline = False
        Me.txtNsu.Name = "txtNsu"
        Me.txtNsu.NoBorderReadOnly = False
        Me.txtNsu.ReadOnly = False
        Me.txtNsu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNsu.Size = New System.Drawing.Size(220, 20)
        Me.txtNsu.SomenteMaiusculas = True
        Me.txtNsu.UsarAceitosNaoAceitos = False
        Me.txtNsu.TabIndex = 1
        Me.txtNsu.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prLocOrgao
        '
        Me.prLocOrgao.CodOrgao = 0
        Me.prLocOrgao.Dock = System.Windows.Forms.DockStyle.Top
        Me.prLocOrgao.LabelText = "Órgão Fiscalizador:"
        Me.prLocOrgao.LeftControl = 110
        Me.prLocOrgao.Location = New System.Drawing.Point(0, 0)
        Me.prLocOrgao.Name = "prLocOrgao"
        Me.prLocOrgao.ReadOnly = False
        Me.prLocOrgao.Size = New System.Drawing.Size(523, 25)
        Me.prLocOrgao.TabIndex = 0
        Me.prLocOrgao.TabStopBotao = True
        Me.prLocOrgao.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoFiscalizador
        '
        'pnlDataInfracao
        '
        Me.pnlDataInfracao.Controls.Add(Me.prDataFim)
        Me.pnlDataInfracao.Controls.Add(Me.prDataInicio)
        Me.pnlDataInfracao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDataInfracao.Location = New System.Drawing.Point(0, 86)
        Me.pnlDataInfracao.Name = "pnlDataInfracao"
        Me.pnlDataInfracao.Size = New System.Drawing.Size(523, 25)
        Me.pnlDataInfracao.TabIndex = 1171
        Me.pnlDataInfracao.Visible = False
        '
        'prDataFim
        '
        Me.prDataFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataFim.DataMaxima = ""
        Me.prDataFim.DataMinima = ""
        Me.prDataFim.ExibeCalendario = False
        Me.prDataFim.LabelText = "até"
        Me.prDataFim.LeftControl = 30
        Me.prDataFim.Location = New System.Drawing.Point(192, 2)
        Me.prDataFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataFim.Name = "prDataFim"
        Me.prDataFim.NoBorderReadOnly = False
        Me.prDataFim.ValorObrigatorio = False
        Me.prDataFim.ReadOnly = False
        Me.prDataFim.Size = New System.Drawing.Size(98, 20)
        Me.prDataFim.TabIndex = 1
        Me.prDataFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDataInicio
        '
        Me.prDataInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataInicio.DataMaxima = ""
        Me.prDataInicio.DataMinima = ""
        Me.prDataInicio.ExibeCalendario = False
        Me.prDataInicio.LabelText = "Data da Infração: de"
        Me.prDataInicio.LeftControl = 110
        Me.prDataInicio.Location = New System.Drawing.Point(0, 2)
        Me.prDataInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataInicio.Name = "prDataInicio"
        Me.prDataInicio.NoBorderReadOnly = False
        Me.prDataInicio.ValorObrigatorio = False
        Me.prDataInicio.ReadOnly = False
        Me.prDataInicio.Size = New System.Drawing.Size(176, 20)
        Me.prDataInicio.TabIndex = 0
        Me.prDataInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'pnlOperadorAnalise
        '
        Me.pnlOperadorAnalise.Controls.Add(Me.txtOperador)
        Me.pnlOperadorAnalise.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOperadorAnalise.Location = New System.Drawing.Point(0, 59)
        Me.pnlOperadorAnalise.Name = "pnlOperadorAnalise"
        Me.pnlOperadorAnalise.Size = New System.Drawing.Size(523, 27)
        Me.pnlOperadorAnalise.TabIndex = 1172
        Me.pnlOperadorAnalise.Visible = False
        '
        'txtOperador
        '
        Me.txtOperador.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperador.TabelaAceitos = ""
        Me.txtOperador.TabelaNaoAceitos = ""
        Me.txtOperador.LabelText = "Operador de Análise:"
        Me.txtOperador.LeftControl = 110
        Me.txtOperador.Location = New System.Drawing.Point(0, 3)
        Me.txtOperador.Mask = ""
        Me.txtOperador.MaxLength = 10
        Me.txtOperador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperador.Multiline = False
        Me.txtOperador.Name = "txtOperador"
        Me.txtOperador.NoBorderReadOnly = False
        Me.txtOperador.ReadOnly = False
        Me.txtOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperador.Size = New System.Drawing.Size(239, 20)
        Me.txtOperador.SomenteMaiusculas = True
        Me.txtOperador.UsarAceitosNaoAceitos = False
        Me.txtOperador.TabIndex = 0
        Me.txtOperador.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prCrterio
        '
        Me.prCrterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCrterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCrterio.ColDelim = "|"
        Me.prCrterio.DisplayMember = ""
        Me.prCrterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCrterio.LabelText = "Critério:"
        Me.prCrterio.LeftControl = 110
        Me.prCrterio.Location = New System.Drawing.Point(0, 0)
        Me.prCrterio.MaxLength = 0
        Me.prCrterio.Name = "prCrterio"
        Me.prCrterio.ChaveHistorico = ""
        Me.prCrterio.ReadOnly = False
        Me.prCrterio.Size = New System.Drawing.Size(290, 21)
        Me.prCrterio.SomenteMaiusculas = False
        Me.prCrterio.Sorted = False
        Me.prCrterio.TabIndex = 1168
        Me.prCrterio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCrterio.UsarHistorico = False
        Me.prCrterio.ValueCol = 1
        Me.prCrterio.ValueMember = ""
        '
        'pnlPlacaVeic
        '
        Me.pnlPlacaVeic.Controls.Add(Me.prPlacaVeic)
        Me.pnlPlacaVeic.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPlacaVeic.Location = New System.Drawing.Point(0, 32)
        Me.pnlPlacaVeic.Name = "pnlPlacaVeic"
        Me.pnlPlacaVeic.Size = New System.Drawing.Size(523, 27)
        Me.pnlPlacaVeic.TabIndex = 1173
        '
        'prPlacaVeic
        '
        Me.prPlacaVeic.Estrangeira = False
        Me.prPlacaVeic.LabelText = "Placa:"
        Me.prPlacaVeic.LeftControl = 110
        Me.prPlacaVeic.Location = New System.Drawing.Point(0, 3)
        Me.prPlacaVeic.Name = "prPlacaVeic"
        Me.prPlacaVeic.ReadOnly = False
        Me.prPlacaVeic.Size = New System.Drawing.Size(239, 21)
        Me.prPlacaVeic.TabIndex = 0
        Me.prPlacaVeic.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'pnlAgente
        '
        Me.pnlAgente.Controls.Add(Me.txtAgente)
        Me.pnlAgente.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAgente.Location = New System.Drawing.Point(0, 5)
        Me.pnlAgente.Name = "pnlAgente"
        Me.pnlAgente.Size = New System.Drawing.Size(523, 27)
        Me.pnlAgente.TabIndex = 1174
        Me.pnlAgente.Visible = False
        '
        'txtAgente
        '
        Me.txtAgente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAgente.TabelaAceitos = ""
        Me.txtAgente.TabelaNaoAceitos = ""
        Me.txtAgente.LabelText = "Agente:"
        Me.txtAgente.LeftControl = 110
        Me.txtAgente.Location = New System.Drawing.Point(0, 3)
        Me.txtAgente.Mask = ""
        Me.txtAgente.MaxLength = 10
        Me.txtAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAgente.Multiline = False
        Me.txtAgente.Name = "txtAgente"
        Me.txtAgente.NoBorderReadOnly = False
        Me.txtAgente.ReadOnly = False
        Me.txtAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAgente.Size = New System.Drawing.Size(239, 20)
        Me.txtAgente.SomenteMaiusculas = True
        Me.txtAgente.UsarAceitosNaoAceitos = False
        Me.txtAgente.TabIndex = 0
        Me.txtAgente.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'pnlDataLavratura
        '
        Me.pnlDataLavratura.Controls.Add(Me.PrDataLavrFinal)
        Me.pnlDataLavratura.Controls.Add(Me.PrDataLavrInicial)
        Me.pnlDataLavratura.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDataLavratura.Location = New System.Drawing.Point(0, -20)
        Me.pnlDataLavratura.Name = "pnlDataLavratura"
        Me.pnlDataLavratura.Size = New System.Drawing.Size(523, 25)
        Me.pnlDataLavratura.TabIndex = 1175
        Me.pnlDataLavratura.Visible = False
        '
        'PrDataLavrFinal
        '
        Me.PrDataLavrFinal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrDataLavrFinal.DataMaxima = ""
        Me.PrDataLavrFinal.DataMinima = ""
        Me.PrDataLavrFinal.ExibeCalendario = False
        Me.PrDataLavrFinal.LabelText = "até"
        Me.PrDataLavrFinal.LeftControl = 30
        Me.PrDataLavrFinal.Location = New System.Drawing.Point(192, 2)
        Me.PrDataLavrFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.PrDataLavrFinal.Name = "PrDataLavrFinal"
        Me.PrDataLavrFinal.NoBorderReadOnly = False
        Me.PrDataLavrFinal.ValorObrigatorio = False
        Me.PrDataLavrFinal.ReadOnly = False
        Me.PrDataLavrFinal.Size = New System.Drawing.Size(98, 20)
        Me.PrDataLavrFinal.TabIndex = 1
        Me.PrDataLavrFinal.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'PrDataLavrInicial
        '
        Me.PrDataLavrInicial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrDataLavrInicial.DataMaxima = ""
        Me.PrDataLavrInicial.DataMinima = ""
        Me.PrDataLavrInicial.ExibeCalendario = False
        Me.PrDataLavrInicial.LabelText = "Data da Lavratura: de"
        Me.PrDataLavrInicial.LeftControl = 110
        Me.PrDataLavrInicial.Location = New System.Drawing.Point(0, 2)
        Me.PrDataLavrInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.PrDataLavrInicial.Name = "PrDataLavrInicial"
        Me.PrDataLavrInicial.NoBorderReadOnly = False
        Me.PrDataLavrInicial.ValorObrigatorio = False
        Me.PrDataLavrInicial.ReadOnly = False
        Me.PrDataLavrInicial.Size = New System.Drawing.Size(176, 20)
        Me.PrDataLavrInicial.TabIndex = 0
        Me.PrDataLavrInicial.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'PrCriteriosLote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlDataLavratura)
        Me.Controls.Add(Me.pnlAgente)
        Me.Controls.Add(Me.pnlPlacaVeic)
        Me.Controls.Add(Me.pnlOperadorAnalise)
        Me.Controls.Add(Me.pnlDataInfracao)
        Me.Controls.Add(Me.pnlAutoInfracao)
        Me.Controls.Add(Me.pnlEquipamento)
        Me.Controls.Add(Me.prCrterio)
        Me.Name = "PrCriteriosLote"
        Me.Size = New System.Drawing.Size(523, 192)
        Me.pnlEquipamento.ResumeLayout(False)
        Me.pnlAutoInfracao.ResumeLayout(False)
        Me.pnlDataInfracao.ResumeLayout(False)
        Me.pnlOperadorAnalise.ResumeLayout(False)
        Me.pnlPlacaVeic.ResumeLayout(False)
        Me.pnlAgente.ResumeLayout(False)
        Me.pnlDataLavratura.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prCrterio As JalsaRia.prCombo
    Friend WithEvents pnlEquipamento As System.Windows.Forms.Panel
    Friend WithEvents prLocEquipto As FENROREL.PrLocalizaEquipto
    Friend WithEvents pnlAutoInfracao As System.Windows.Forms.Panel
    Friend WithEvents prLocOrgao As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtNsu As JalsaRia.prTextBox
    Friend WithEvents pnlDataInfracao As System.Windows.Forms.Panel
    Friend WithEvents prDataFim As JalsaRia.prDataHora
    Friend WithEvents prDataInicio As JalsaRia.prDataHora
    Friend WithEvents pnlOperadorAnalise As System.Windows.Forms.Panel
    Friend WithEvents txtOperador As JalsaRia.prTextBox
    Friend WithEvents pnlPlacaVeic As System.Windows.Forms.Panel
    Friend WithEvents prPlacaVeic As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents pnlAgente As System.Windows.Forms.Panel
    Friend WithEvents txtAgente As JalsaRia.prTextBox
    Friend WithEvents pnlDataLavratura As System.Windows.Forms.Panel
    Friend WithEvents PrDataLavrFinal As JalsaRia.prDataHora
    Friend WithEvents PrDataLavrInicial As JalsaRia.prDataHora

End Class
