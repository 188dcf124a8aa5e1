<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInformacaoPostal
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
        Me.pnlCondutor = New System.Windows.Forms.GroupBox()
        Me.txtNome = New JalsaRia.prTextBox()
        Me.txtEndereco = New JalsaRia.prTextBox()
        Me.pnlInformacaoPostal = New System.Windows.Forms.GroupBox()
        Me.txtDatRegSis = New JalsaRia.prDataHora()
        Me.txtDataRetorno = New JalsaRia.prDataHora()
        Me.txtDataSedex = New JalsaRia.prDataHora()
        Me.txtOrigem = New JalsaRia.prTextBox()
        Me.pnlSedex = New System.Windows.Forms.GroupBox()
        Me.txtSituacao = New JalsaRia.prTextBox()
        Me.btnImagemAR = New JalsaRia.prButton()
        Me.btnHistoricoObjeto = New JalsaRia.prButton()
        Me.txtNumeroSedex = New JalsaRia.prTextBox()
        Me.txtSerie = New JalsaRia.prTextBox()
        Me.txtPlaca = New JalsaRia.prTextBox()
        Me.pnlCondutor.SuspendLayout()
        Me.pnlInformacaoPostal.SuspendLayout()
        Me.pnlSedex.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCondutor
        '
        Me.pnlCondutor.Controls.Add(Me.txtNome)
        Me.pnlCondutor.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCondutor.Location = New System.Drawing.Point(0, 0)
        Me.pnlCondutor.Name = "pnlCondutor"
        Me.pnlCondutor.Size = New System.Drawing.Size(484, 47)
        Me.pnlCondutor.TabIndex = 1
        Me.pnlCondutor.TabStop = False
        Me.pnlCondutor.Text = "Condutor"
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = False
        Me.txtNome.AutoScrollMargin = Nothing
        Me.txtNome.AutoScrollMinSize = Nothing
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BackgroundImage = Nothing
        Me.txtNome.BackgroundImageLayout = Nothing
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.BorderStyle = Nothing
        Me.txtNome.CausesValidation = Nothing
        Me.txtNome.ComMascara = False
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 80
        Me.txtNome.LimpaQuandoZero = True
        Me.txtNome.Location = New System.Drawing.Point(22, 19)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 0
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = True
        Me.txtNome.ReadOnly_ = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(438, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.TabIndex = 0
        Me.txtNome.TextValor = 0.0R
        Me.txtNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.UseWaitCursor = Nothing
        Me.txtNome.VlrMaxDecimais = CType(0, Short)
        Me.txtNome.VlrMaxTamanho = CType(0, Short)
        '
        'txtEndereco
        '
        Me.txtEndereco.AccessibleRole = Nothing
        Me.txtEndereco.AceitaAcentos = False
        Me.txtEndereco.AutoScrollMargin = Nothing
        Me.txtEndereco.AutoScrollMinSize = Nothing
        Me.txtEndereco.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEndereco.BackColor = System.Drawing.Color.Transparent
        Me.txtEndereco.BackgroundImage = Nothing
        Me.txtEndereco.BackgroundImageLayout = Nothing
        Me.txtEndereco.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEndereco.BorderStyle = Nothing
        Me.txtEndereco.CausesValidation = Nothing
        Me.txtEndereco.ComMascara = False
        Me.txtEndereco.LabelText = "Endereço:"
        Me.txtEndereco.LeftControl = 80
        Me.txtEndereco.LimpaQuandoZero = True
        Me.txtEndereco.Location = New System.Drawing.Point(22, 97)
        Me.txtEndereco.Mask = ""
        Me.txtEndereco.MaxLenght = 0
        Me.txtEndereco.MaxLength = 0
        Me.txtEndereco.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEndereco.Multiline = True
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.NoBorderReadOnly = False
        Me.txtEndereco.ReadOnly = True
        Me.txtEndereco.ReadOnly_ = True
        Me.txtEndereco.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEndereco.SelectedText = ""
        Me.txtEndereco.SelectionLength = 0
        Me.txtEndereco.SelectionStart = 0
        Me.txtEndereco.Size = New System.Drawing.Size(438, 59)
        Me.txtEndereco.SomenteMaiusculas = False
        Me.txtEndereco.TabelaAceitos = ""
        Me.txtEndereco.TabelaNaoAceitos = ""
        Me.txtEndereco.TabIndex = 1
        Me.txtEndereco.TextValor = 0.0R
        Me.txtEndereco.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtEndereco.UsarAceitosNaoAceitos = False
        Me.txtEndereco.UseWaitCursor = Nothing
        Me.txtEndereco.VlrMaxDecimais = CType(0, Short)
        Me.txtEndereco.VlrMaxTamanho = CType(0, Short)
        '
        'pnlInformacaoPostal
        '
        Me.pnlInformacaoPostal.Controls.Add(Me.txtPlaca)
        Me.pnlInformacaoPostal.Controls.Add(Me.txtEndereco)
        Me.pnlInformacaoPostal.Controls.Add(Me.txtDatRegSis)
        Me.pnlInformacaoPostal.Controls.Add(Me.txtDataRetorno)
        Me.pnlInformacaoPostal.Controls.Add(Me.txtDataSedex)
        Me.pnlInformacaoPostal.Controls.Add(Me.txtOrigem)
        Me.pnlInformacaoPostal.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInformacaoPostal.Location = New System.Drawing.Point(0, 47)
        Me.pnlInformacaoPostal.Name = "pnlInformacaoPostal"
        Me.pnlInformacaoPostal.Size = New System.Drawing.Size(484, 217)
        Me.pnlInformacaoPostal.TabIndex = 2
        Me.pnlInformacaoPostal.TabStop = False
        '
        'txtDatRegSis
        '
        Me.txtDatRegSis.AccessibleRole = Nothing
        Me.txtDatRegSis.AceitaAcentos = True
        Me.txtDatRegSis.AutoScrollMargin = Nothing
        Me.txtDatRegSis.AutoScrollMinSize = Nothing
        Me.txtDatRegSis.BackgroundImage = Nothing
        Me.txtDatRegSis.BackgroundImageLayout = Nothing
        Me.txtDatRegSis.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDatRegSis.BorderStyle = Nothing
        Me.txtDatRegSis.CausesValidation = Nothing
        Me.txtDatRegSis.ComMascara = True
        Me.txtDatRegSis.DataMaxima = ""
        Me.txtDatRegSis.DataMinima = ""
        Me.txtDatRegSis.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.txtDatRegSis.ExibeCalendario = False
        Me.txtDatRegSis.HM = "0000"
        Me.txtDatRegSis.HMS = "000000"
        Me.txtDatRegSis.LabelText = "Data Registro no Sistema:"
        Me.txtDatRegSis.LeftControl = 135
        Me.txtDatRegSis.Location = New System.Drawing.Point(22, 71)
        Me.txtDatRegSis.Mask = "00/00/0000"
        Me.txtDatRegSis.MaxLenght = 0
        Me.txtDatRegSis.MaxLength = 0
        Me.txtDatRegSis.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDatRegSis.Multiline = False
        Me.txtDatRegSis.Name = "txtDatRegSis"
        Me.txtDatRegSis.NoBorderReadOnly = False
        Me.txtDatRegSis.ReadOnly = True
        Me.txtDatRegSis.ReadOnly_ = True
        Me.txtDatRegSis.SAMD = "00000000"
        Me.txtDatRegSis.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDatRegSis.SelectedText = ""
        Me.txtDatRegSis.SelectionLength = 0
        Me.txtDatRegSis.SelectionStart = 0
        Me.txtDatRegSis.Size = New System.Drawing.Size(215, 20)
        Me.txtDatRegSis.SomenteMaiusculas = False
        Me.txtDatRegSis.TabelaAceitos = ""
        Me.txtDatRegSis.TabelaNaoAceitos = ""
        Me.txtDatRegSis.TabIndex = 6
        Me.txtDatRegSis.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDatRegSis.UsarAceitosNaoAceitos = False
        Me.txtDatRegSis.UseWaitCursor = Nothing
        Me.txtDatRegSis.ValorObrigatorio = False
        '
        'txtDataRetorno
        '
        Me.txtDataRetorno.AccessibleRole = Nothing
        Me.txtDataRetorno.AceitaAcentos = True
        Me.txtDataRetorno.AutoScrollMargin = Nothing
        Me.txtDataRetorno.AutoScrollMinSize = Nothing
        Me.txtDataRetorno.BackgroundImage = Nothing
        Me.txtDataRetorno.BackgroundImageLayout = Nothing
        Me.txtDataRetorno.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataRetorno.BorderStyle = Nothing
        Me.txtDataRetorno.CausesValidation = Nothing
        Me.txtDataRetorno.ComMascara = True
        Me.txtDataRetorno.DataMaxima = ""
        Me.txtDataRetorno.DataMinima = ""
        Me.txtDataRetorno.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.txtDataRetorno.ExibeCalendario = False
        Me.txtDataRetorno.HM = "0000"
        Me.txtDataRetorno.HMS = "000000"
        Me.txtDataRetorno.LabelText = "Data Retorno:"
        Me.txtDataRetorno.LeftControl = 80
        Me.txtDataRetorno.Location = New System.Drawing.Point(22, 45)
        Me.txtDataRetorno.Mask = "00/00/0000"
        Me.txtDataRetorno.MaxLenght = 0
        Me.txtDataRetorno.MaxLength = 0
        Me.txtDataRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataRetorno.Multiline = False
        Me.txtDataRetorno.Name = "txtDataRetorno"
        Me.txtDataRetorno.NoBorderReadOnly = False
        Me.txtDataRetorno.ReadOnly = True
        Me.txtDataRetorno.ReadOnly_ = True
        Me.txtDataRetorno.SAMD = "00000000"
        Me.txtDataRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataRetorno.SelectedText = ""
        Me.txtDataRetorno.SelectionLength = 0
        Me.txtDataRetorno.SelectionStart = 0
        Me.txtDataRetorno.Size = New System.Drawing.Size(160, 20)
        Me.txtDataRetorno.SomenteMaiusculas = False
        Me.txtDataRetorno.TabelaAceitos = ""
        Me.txtDataRetorno.TabelaNaoAceitos = ""
        Me.txtDataRetorno.TabIndex = 5
        Me.txtDataRetorno.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataRetorno.UsarAceitosNaoAceitos = False
        Me.txtDataRetorno.UseWaitCursor = Nothing
        Me.txtDataRetorno.ValorObrigatorio = False
        '
        'txtDataSedex
        '
        Me.txtDataSedex.AccessibleRole = Nothing
        Me.txtDataSedex.AceitaAcentos = True
        Me.txtDataSedex.AutoScrollMargin = Nothing
        Me.txtDataSedex.AutoScrollMinSize = Nothing
        Me.txtDataSedex.BackgroundImage = Nothing
        Me.txtDataSedex.BackgroundImageLayout = Nothing
        Me.txtDataSedex.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataSedex.BorderStyle = Nothing
        Me.txtDataSedex.CausesValidation = Nothing
        Me.txtDataSedex.ComMascara = True
        Me.txtDataSedex.DataMaxima = ""
        Me.txtDataSedex.DataMinima = ""
        Me.txtDataSedex.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.txtDataSedex.ExibeCalendario = False
        Me.txtDataSedex.HM = "0000"
        Me.txtDataSedex.HMS = "000000"
        Me.txtDataSedex.LabelText = "Data Sedex:"
        Me.txtDataSedex.LeftControl = 80
        Me.txtDataSedex.Location = New System.Drawing.Point(22, 19)
        Me.txtDataSedex.Mask = "00/00/0000"
        Me.txtDataSedex.MaxLenght = 0
        Me.txtDataSedex.MaxLength = 0
        Me.txtDataSedex.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataSedex.Multiline = False
        Me.txtDataSedex.Name = "txtDataSedex"
        Me.txtDataSedex.NoBorderReadOnly = False
        Me.txtDataSedex.ReadOnly = True
        Me.txtDataSedex.ReadOnly_ = True
        Me.txtDataSedex.SAMD = "00000000"
        Me.txtDataSedex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataSedex.SelectedText = ""
        Me.txtDataSedex.SelectionLength = 0
        Me.txtDataSedex.SelectionStart = 0
        Me.txtDataSedex.Size = New System.Drawing.Size(160, 20)
        Me.txtDataSedex.SomenteMaiusculas = False
        Me.txtDataSedex.TabelaAceitos = ""
        Me.txtDataSedex.TabelaNaoAceitos = ""
        Me.txtDataSedex.TabIndex = 4
        Me.txtDataSedex.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataSedex.UsarAceitosNaoAceitos = False
        Me.txtDataSedex.UseWaitCursor = Nothing
        Me.txtDataSedex.ValorObrigatorio = False
        '
        'txtOrigem
        '
        Me.txtOrigem.AccessibleRole = Nothing
        Me.txtOrigem.AceitaAcentos = False
        Me.txtOrigem.AutoScrollMargin = Nothing
        Me.txtOrigem.AutoScrollMinSize = Nothing
        Me.txtOrigem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrigem.BackColor = System.Drawing.Color.Transparent
        Me.txtOrigem.BackgroundImage = Nothing
        Me.txtOrigem.BackgroundImageLayout = Nothing
        Me.txtOrigem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigem.BorderStyle = Nothing
        Me.txtOrigem.CausesValidation = Nothing
        Me.txtOrigem.ComMascara = False
        Me.txtOrigem.LabelText = "Origem:"
        Me.txtOrigem.LeftControl = 80
        Me.txtOrigem.LimpaQuandoZero = True
        Me.txtOrigem.Location = New System.Drawing.Point(22, 162)
        Me.txtOrigem.Mask = ""
        Me.txtOrigem.MaxLenght = 0
        Me.txtOrigem.MaxLength = 0
        Me.txtOrigem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigem.Multiline = False
        Me.txtOrigem.Name = "txtOrigem"
        Me.txtOrigem.NoBorderReadOnly = False
        Me.txtOrigem.ReadOnly = True
        Me.txtOrigem.ReadOnly_ = True
        Me.txtOrigem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigem.SelectedText = ""
        Me.txtOrigem.SelectionLength = 0
        Me.txtOrigem.SelectionStart = 0
        Me.txtOrigem.Size = New System.Drawing.Size(438, 20)
        Me.txtOrigem.SomenteMaiusculas = False
        Me.txtOrigem.TabelaAceitos = ""
        Me.txtOrigem.TabelaNaoAceitos = ""
        Me.txtOrigem.TabIndex = 3
        Me.txtOrigem.TextValor = 0.0R
        Me.txtOrigem.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtOrigem.UsarAceitosNaoAceitos = False
        Me.txtOrigem.UseWaitCursor = Nothing
        Me.txtOrigem.VlrMaxDecimais = CType(0, Short)
        Me.txtOrigem.VlrMaxTamanho = CType(0, Short)
        '
        'pnlSedex
        '
        Me.pnlSedex.Controls.Add(Me.txtSituacao)
        Me.pnlSedex.Controls.Add(Me.btnImagemAR)
        Me.pnlSedex.Controls.Add(Me.btnHistoricoObjeto)
        Me.pnlSedex.Controls.Add(Me.txtNumeroSedex)
        Me.pnlSedex.Controls.Add(Me.txtSerie)
        Me.pnlSedex.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSedex.Location = New System.Drawing.Point(0, 264)
        Me.pnlSedex.Name = "pnlSedex"
        Me.pnlSedex.Size = New System.Drawing.Size(484, 125)
        Me.pnlSedex.TabIndex = 4
        Me.pnlSedex.TabStop = False
        Me.pnlSedex.Text = "SEDEX"
        '
        'txtSituacao
        '
        Me.txtSituacao.AccessibleRole = Nothing
        Me.txtSituacao.AceitaAcentos = False
        Me.txtSituacao.AutoScrollMargin = Nothing
        Me.txtSituacao.AutoScrollMinSize = Nothing
        Me.txtSituacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSituacao.BackColor = System.Drawing.Color.Transparent
        Me.txtSituacao.BackgroundImage = Nothing
        Me.txtSituacao.BackgroundImageLayout = Nothing
        Me.txtSituacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.BorderStyle = Nothing
        Me.txtSituacao.CausesValidation = Nothing
        Me.txtSituacao.ComMascara = False
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 80
        Me.txtSituacao.LimpaQuandoZero = True
        Me.txtSituacao.Location = New System.Drawing.Point(22, 71)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLenght = 0
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao.Multiline = False
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = False
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.ReadOnly_ = True
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelectedText = ""
        Me.txtSituacao.SelectionLength = 0
        Me.txtSituacao.SelectionStart = 0
        Me.txtSituacao.Size = New System.Drawing.Size(438, 20)
        Me.txtSituacao.SomenteMaiusculas = False
        Me.txtSituacao.TabelaAceitos = ""
        Me.txtSituacao.TabelaNaoAceitos = ""
        Me.txtSituacao.TabIndex = 5
        Me.txtSituacao.TextValor = 0.0R
        Me.txtSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtSituacao.UsarAceitosNaoAceitos = False
        Me.txtSituacao.UseWaitCursor = Nothing
        Me.txtSituacao.VlrMaxDecimais = CType(0, Short)
        Me.txtSituacao.VlrMaxTamanho = CType(0, Short)
        '
        'btnImagemAR
        '
        Me.btnImagemAR.Location = New System.Drawing.Point(246, 97)
        Me.btnImagemAR.Name = "btnImagemAR"
        Me.btnImagemAR.Size = New System.Drawing.Size(112, 23)
        Me.btnImagemAR.TabIndex = 4
        Me.btnImagemAR.Text = "Imagem do AR"
        Me.btnImagemAR.UseVisualStyleBackColor = True
        '
        'btnHistoricoObjeto
        '
        Me.btnHistoricoObjeto.Location = New System.Drawing.Point(128, 97)
        Me.btnHistoricoObjeto.Name = "btnHistoricoObjeto"
        Me.btnHistoricoObjeto.Size = New System.Drawing.Size(112, 23)
        Me.btnHistoricoObjeto.TabIndex = 3
        Me.btnHistoricoObjeto.Text = "Histórico do Objeto"
        Me.btnHistoricoObjeto.UseVisualStyleBackColor = True
        '
        'txtNumeroSedex
        '
        Me.txtNumeroSedex.AccessibleRole = Nothing
        Me.txtNumeroSedex.AceitaAcentos = False
        Me.txtNumeroSedex.AutoScrollMargin = Nothing
        Me.txtNumeroSedex.AutoScrollMinSize = Nothing
        Me.txtNumeroSedex.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroSedex.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroSedex.BackgroundImage = Nothing
        Me.txtNumeroSedex.BackgroundImageLayout = Nothing
        Me.txtNumeroSedex.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroSedex.BorderStyle = Nothing
        Me.txtNumeroSedex.CausesValidation = Nothing
        Me.txtNumeroSedex.ComMascara = False
        Me.txtNumeroSedex.LabelText = "Número:"
        Me.txtNumeroSedex.LeftControl = 80
        Me.txtNumeroSedex.LimpaQuandoZero = True
        Me.txtNumeroSedex.Location = New System.Drawing.Point(22, 45)
        Me.txtNumeroSedex.Mask = ""
        Me.txtNumeroSedex.MaxLenght = 0
        Me.txtNumeroSedex.MaxLength = 0
        Me.txtNumeroSedex.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroSedex.Multiline = False
        Me.txtNumeroSedex.Name = "txtNumeroSedex"
        Me.txtNumeroSedex.NoBorderReadOnly = False
        Me.txtNumeroSedex.ReadOnly = True
        Me.txtNumeroSedex.ReadOnly_ = True
        Me.txtNumeroSedex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroSedex.SelectedText = ""
        Me.txtNumeroSedex.SelectionLength = 0
        Me.txtNumeroSedex.SelectionStart = 0
        Me.txtNumeroSedex.Size = New System.Drawing.Size(438, 20)
        Me.txtNumeroSedex.SomenteMaiusculas = False
        Me.txtNumeroSedex.TabelaAceitos = ""
        Me.txtNumeroSedex.TabelaNaoAceitos = ""
        Me.txtNumeroSedex.TabIndex = 2
        Me.txtNumeroSedex.TextValor = 0.0R
        Me.txtNumeroSedex.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroSedex.UsarAceitosNaoAceitos = False
        Me.txtNumeroSedex.UseWaitCursor = Nothing
        Me.txtNumeroSedex.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroSedex.VlrMaxTamanho = CType(0, Short)
        '
        'txtSerie
        '
        Me.txtSerie.AccessibleRole = Nothing
        Me.txtSerie.AceitaAcentos = False
        Me.txtSerie.AutoScrollMargin = Nothing
        Me.txtSerie.AutoScrollMinSize = Nothing
        Me.txtSerie.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSerie.BackColor = System.Drawing.Color.Transparent
        Me.txtSerie.BackgroundImage = Nothing
        Me.txtSerie.BackgroundImageLayout = Nothing
        Me.txtSerie.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerie.BorderStyle = Nothing
        Me.txtSerie.CausesValidation = Nothing
        Me.txtSerie.ComMascara = False
        Me.txtSerie.LabelText = "Série AR:"
        Me.txtSerie.LeftControl = 80
        Me.txtSerie.LimpaQuandoZero = True
        Me.txtSerie.Location = New System.Drawing.Point(22, 19)
        Me.txtSerie.Mask = ""
        Me.txtSerie.MaxLenght = 0
        Me.txtSerie.MaxLength = 0
        Me.txtSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerie.Multiline = False
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.NoBorderReadOnly = False
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.ReadOnly_ = True
        Me.txtSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerie.SelectedText = ""
        Me.txtSerie.SelectionLength = 0
        Me.txtSerie.SelectionStart = 0
        Me.txtSerie.Size = New System.Drawing.Size(438, 20)
        Me.txtSerie.SomenteMaiusculas = False
        Me.txtSerie.TabelaAceitos = ""
        Me.txtSerie.TabelaNaoAceitos = ""
        Me.txtSerie.TabIndex = 0
        Me.txtSerie.TextValor = 0.0R
        Me.txtSerie.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtSerie.UsarAceitosNaoAceitos = False
        Me.txtSerie.UseWaitCursor = Nothing
        Me.txtSerie.VlrMaxDecimais = CType(0, Short)
        Me.txtSerie.VlrMaxTamanho = CType(0, Short)
        '
        'txtPlaca
        '
        Me.txtPlaca.AccessibleRole = Nothing
        Me.txtPlaca.AceitaAcentos = True
        Me.txtPlaca.AutoScrollMargin = Nothing
        Me.txtPlaca.AutoScrollMinSize = Nothing
        Me.txtPlaca.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPlaca.BackColor = System.Drawing.Color.Transparent
        Me.txtPlaca.BackgroundImage = Nothing
        Me.txtPlaca.BackgroundImageLayout = Nothing
        Me.txtPlaca.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca.BorderStyle = Nothing
        Me.txtPlaca.CausesValidation = Nothing
        Me.txtPlaca.ComMascara = False
        Me.txtPlaca.LabelText = "Placa do Veiculo Origem Endereço:"
        Me.txtPlaca.LeftControl = 180
        Me.txtPlaca.LimpaQuandoZero = True
        Me.txtPlaca.Location = New System.Drawing.Point(22, 188)
        Me.txtPlaca.Mask = Nothing
        Me.txtPlaca.MaxLenght = 0
        Me.txtPlaca.MaxLength = 0
        Me.txtPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca.Multiline = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.NoBorderReadOnly = False
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.ReadOnly_ = True
        Me.txtPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca.SelectedText = ""
        Me.txtPlaca.SelectionLength = 0
        Me.txtPlaca.SelectionStart = 0
        Me.txtPlaca.Size = New System.Drawing.Size(438, 20)
        Me.txtPlaca.SomenteMaiusculas = False
        Me.txtPlaca.TabelaAceitos = ""
        Me.txtPlaca.TabelaNaoAceitos = ""
        Me.txtPlaca.TabIndex = 7
        Me.txtPlaca.TextValor = 0.0R
        Me.txtPlaca.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtPlaca.UsarAceitosNaoAceitos = False
        Me.txtPlaca.UseWaitCursor = Nothing
        Me.txtPlaca.Visible = False
        Me.txtPlaca.VlrMaxDecimais = CType(0, Short)
        Me.txtPlaca.VlrMaxTamanho = CType(0, Short)
        '
        'UCInformacaoPostal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlSedex)
        Me.Controls.Add(Me.pnlInformacaoPostal)
        Me.Controls.Add(Me.pnlCondutor)
        Me.Name = "UCInformacaoPostal"
        Me.Size = New System.Drawing.Size(484, 397)
        Me.pnlCondutor.ResumeLayout(False)
        Me.pnlInformacaoPostal.ResumeLayout(False)
        Me.pnlSedex.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlCondutor As System.Windows.Forms.GroupBox
    Friend WithEvents txtEndereco As JalsaRia.prTextBox
    Friend WithEvents txtNome As JalsaRia.prTextBox
    Friend WithEvents pnlInformacaoPostal As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataSedex As JalsaRia.prDataHora
    Friend WithEvents txtOrigem As JalsaRia.prTextBox
    Friend WithEvents txtDatRegSis As JalsaRia.prDataHora
    Friend WithEvents txtDataRetorno As JalsaRia.prDataHora
    Friend WithEvents pnlSedex As System.Windows.Forms.GroupBox
    Friend WithEvents txtSituacao As JalsaRia.prTextBox
    Friend WithEvents btnImagemAR As JalsaRia.prButton
    Friend WithEvents btnHistoricoObjeto As JalsaRia.prButton
    Friend WithEvents txtNumeroSedex As JalsaRia.prTextBox
    Friend WithEvents txtSerie As JalsaRia.prTextBox
    Friend WithEvents txtPlaca As JalsaRia.prTextBox

End Class
