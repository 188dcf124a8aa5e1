<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucIdentificacao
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
        Dim data As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim hora As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim oat As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim nsuAinfr As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim infracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim artigo As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim localInfracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim pontos As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim motCancInfracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim dthLimiteReativacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim tipoResp As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim placa As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim uf As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim marca As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim situacaoAIT As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim reutilizacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim procVinculado As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim tipo As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim situacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim posseReq As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim dthInstauracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim dthImpedimento As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim dthLiberacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim motLiberacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ultimaAlteracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.lblPontuacao = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.prCodigo = New JalsaRia.prTextBox
        Me.prSituacao = New JalsaRia.prTextBox
        Me.prStatusAtual = New JalsaRia.prTextBox
        Me.prTipoProcessoPenalidade = New JalsaRia.prTextBox
        Me.prFato = New JalsaRia.prTextBox
        Me.prNomeCondutor = New JalsaRia.prTextBox
        Me.prCNH = New JalsaRia.prTextBox
        Me.prUFOrigem = New JalsaRia.prTextBox
        Me.prObservacao = New JalsaRia.prTextBox
        Me.prDataMigracao = New JalsaRia.prTextBox
        Me.prNumProcessoSSD = New JalsaRia.prTextBox
        Me.prPontosBaixado = New JalsaRia.prTextBox
        Me.prPontosSuspenso = New JalsaRia.prTextBox
        Me.prPontosValidos = New JalsaRia.prTextBox
        Me.prPontosTotal = New JalsaRia.prTextBox
        Me.prLstInfracoes = New JalsaRia.prLista
        Me.prListaProcVinculados = New JalsaRia.prLista
        Me.lblListaInfracoes = New System.Windows.Forms.Label
        Me.lblListaProcessos = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.prLstInfracoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPontuacao
        '
        Me.lblPontuacao.AutoSize = True
        Me.lblPontuacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPontuacao.Location = New System.Drawing.Point(12, 13)
        Me.lblPontuacao.Name = "lblPontuacao"
        Me.lblPontuacao.Size = New System.Drawing.Size(68, 13)
        Me.lblPontuacao.TabIndex = 4
        Me.lblPontuacao.Text = "Pontuação"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.prCodigo)
        Me.GroupBox1.Controls.Add(Me.prSituacao)
        Me.GroupBox1.Controls.Add(Me.prStatusAtual)
        Me.GroupBox1.Controls.Add(Me.prTipoProcessoPenalidade)
        Me.GroupBox1.Controls.Add(Me.prFato)
        Me.GroupBox1.Controls.Add(Me.prNomeCondutor)
        Me.GroupBox1.Controls.Add(Me.prCNH)
        Me.GroupBox1.Controls.Add(Me.prUFOrigem)
        Me.GroupBox1.Controls.Add(Me.prObservacao)
        Me.GroupBox1.Controls.Add(Me.prDataMigracao)
        Me.GroupBox1.Controls.Add(Me.prNumProcessoSSD)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 361)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'prCodigo
        '
        Me.prCodigo.AccessibleRole = Nothing
        Me.prCodigo.AceitaAcentos = False
        Me.prCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCodigo.AutoCompleteMask = False
        Me.prCodigo.AutoScrollMargin = Nothing
        Me.prCodigo.AutoScrollMinSize = Nothing
        Me.prCodigo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodigo.BackColor = System.Drawing.Color.Transparent
        Me.prCodigo.BackgroundImage = Nothing
        Me.prCodigo.BackgroundImageLayout = Nothing
        Me.prCodigo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodigo.BorderStyle = Nothing
        Me.prCodigo.CausesValidation = Nothing
        Me.prCodigo.ComMascara = False
        Me.prCodigo.Enabled = False
        Me.prCodigo.LabelText = "Código:"
        Me.prCodigo.LeftControl = 140
        Me.prCodigo.LimpaQuandoZero = True
        Me.prCodigo.Location = New System.Drawing.Point(16, 11)
        Me.prCodigo.Mask = ""
        Me.prCodigo.MaxLenght = 0
        Me.prCodigo.MaxLength = 0
        Me.prCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodigo.Multiline = False
        Me.prCodigo.Name = "prCodigo"
        Me.prCodigo.NoBorderReadOnly = True
        Me.prCodigo.ReadOnly = True
        Me.prCodigo.ReadOnly_ = True
        Me.prCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodigo.SelectedText = ""
        Me.prCodigo.SelectionLength = 0
        Me.prCodigo.SelectionStart = 0
        Me.prCodigo.Size = New System.Drawing.Size(603, 20)
        Me.prCodigo.SomenteMaiusculas = False
        Me.prCodigo.TabelaAceitos = ""
        Me.prCodigo.TabelaNaoAceitos = ""
        Me.prCodigo.TabIndex = 0
        Me.prCodigo.TextValor = 0
        Me.prCodigo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCodigo.UsarAceitosNaoAceitos = False
        Me.prCodigo.UseWaitCursor = Nothing
        Me.prCodigo.VlrMaxDecimais = CType(0, Short)
        Me.prCodigo.VlrMaxTamanho = CType(0, Short)
        '
        'prSituacao
        '
        Me.prSituacao.AccessibleRole = Nothing
        Me.prSituacao.AceitaAcentos = False
        Me.prSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prSituacao.AutoCompleteMask = False
        Me.prSituacao.AutoScrollMargin = Nothing
        Me.prSituacao.AutoScrollMinSize = Nothing
        Me.prSituacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSituacao.BackColor = System.Drawing.Color.Transparent
        Me.prSituacao.BackgroundImage = Nothing
        Me.prSituacao.BackgroundImageLayout = Nothing
        Me.prSituacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSituacao.BorderStyle = Nothing
        Me.prSituacao.CausesValidation = Nothing
        Me.prSituacao.ComMascara = False
        Me.prSituacao.Enabled = False
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 140
        Me.prSituacao.LimpaQuandoZero = True
        Me.prSituacao.Location = New System.Drawing.Point(16, 36)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLenght = 0
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSituacao.Multiline = False
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = True
        Me.prSituacao.ReadOnly = True
        Me.prSituacao.ReadOnly_ = True
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.SelectedText = ""
        Me.prSituacao.SelectionLength = 0
        Me.prSituacao.SelectionStart = 0
        Me.prSituacao.Size = New System.Drawing.Size(603, 20)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.TabelaAceitos = ""
        Me.prSituacao.TabelaNaoAceitos = ""
        Me.prSituacao.TabIndex = 1
        Me.prSituacao.TextValor = 0
        Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacao.UsarAceitosNaoAceitos = False
        Me.prSituacao.UseWaitCursor = Nothing
        Me.prSituacao.VlrMaxDecimais = CType(0, Short)
        Me.prSituacao.VlrMaxTamanho = CType(0, Short)
        '
        'prStatusAtual
        '
        Me.prStatusAtual.AccessibleRole = Nothing
        Me.prStatusAtual.AceitaAcentos = False
        Me.prStatusAtual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prStatusAtual.AutoCompleteMask = False
        Me.prStatusAtual.AutoScrollMargin = Nothing
        Me.prStatusAtual.AutoScrollMinSize = Nothing
        Me.prStatusAtual.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prStatusAtual.BackColor = System.Drawing.Color.Transparent
        Me.prStatusAtual.BackgroundImage = Nothing
        Me.prStatusAtual.BackgroundImageLayout = Nothing
        Me.prStatusAtual.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prStatusAtual.BorderStyle = Nothing
        Me.prStatusAtual.CausesValidation = Nothing
        Me.prStatusAtual.ComMascara = False
        Me.prStatusAtual.Enabled = False
        Me.prStatusAtual.LabelText = "Status Atual:"
        Me.prStatusAtual.LeftControl = 140
        Me.prStatusAtual.LimpaQuandoZero = True
        Me.prStatusAtual.Location = New System.Drawing.Point(16, 62)
        Me.prStatusAtual.Mask = ""
        Me.prStatusAtual.MaxLenght = 0
        Me.prStatusAtual.MaxLength = 0
        Me.prStatusAtual.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prStatusAtual.Multiline = False
        Me.prStatusAtual.Name = "prStatusAtual"
        Me.prStatusAtual.NoBorderReadOnly = True
        Me.prStatusAtual.ReadOnly = True
        Me.prStatusAtual.ReadOnly_ = True
        Me.prStatusAtual.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prStatusAtual.SelectedText = ""
        Me.prStatusAtual.SelectionLength = 0
        Me.prStatusAtual.SelectionStart = 0
        Me.prStatusAtual.Size = New System.Drawing.Size(603, 20)
        Me.prStatusAtual.SomenteMaiusculas = False
        Me.prStatusAtual.TabelaAceitos = ""
        Me.prStatusAtual.TabelaNaoAceitos = ""
        Me.prStatusAtual.TabIndex = 2
        Me.prStatusAtual.TextValor = 0
        Me.prStatusAtual.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prStatusAtual.UsarAceitosNaoAceitos = False
        Me.prStatusAtual.UseWaitCursor = Nothing
        Me.prStatusAtual.VlrMaxDecimais = CType(0, Short)
        Me.prStatusAtual.VlrMaxTamanho = CType(0, Short)
        '
        'prTipoProcessoPenalidade
        '
        Me.prTipoProcessoPenalidade.AccessibleRole = Nothing
        Me.prTipoProcessoPenalidade.AceitaAcentos = False
        Me.prTipoProcessoPenalidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTipoProcessoPenalidade.AutoCompleteMask = False
        Me.prTipoProcessoPenalidade.AutoScrollMargin = Nothing
        Me.prTipoProcessoPenalidade.AutoScrollMinSize = Nothing
        Me.prTipoProcessoPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoProcessoPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTipoProcessoPenalidade.BackgroundImage = Nothing
        Me.prTipoProcessoPenalidade.BackgroundImageLayout = Nothing
        Me.prTipoProcessoPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoProcessoPenalidade.BorderStyle = Nothing
        Me.prTipoProcessoPenalidade.CausesValidation = Nothing
        Me.prTipoProcessoPenalidade.ComMascara = False
        Me.prTipoProcessoPenalidade.Enabled = False
        Me.prTipoProcessoPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTipoProcessoPenalidade.LeftControl = 140
        Me.prTipoProcessoPenalidade.LimpaQuandoZero = True
        Me.prTipoProcessoPenalidade.Location = New System.Drawing.Point(16, 84)
        Me.prTipoProcessoPenalidade.Mask = ""
        Me.prTipoProcessoPenalidade.MaxLenght = 0
        Me.prTipoProcessoPenalidade.MaxLength = 0
        Me.prTipoProcessoPenalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoProcessoPenalidade.Multiline = False
        Me.prTipoProcessoPenalidade.Name = "prTipoProcessoPenalidade"
        Me.prTipoProcessoPenalidade.NoBorderReadOnly = True
        Me.prTipoProcessoPenalidade.ReadOnly = True
        Me.prTipoProcessoPenalidade.ReadOnly_ = True
        Me.prTipoProcessoPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoProcessoPenalidade.SelectedText = ""
        Me.prTipoProcessoPenalidade.SelectionLength = 0
        Me.prTipoProcessoPenalidade.SelectionStart = 0
        Me.prTipoProcessoPenalidade.Size = New System.Drawing.Size(603, 20)
        Me.prTipoProcessoPenalidade.SomenteMaiusculas = False
        Me.prTipoProcessoPenalidade.TabelaAceitos = ""
        Me.prTipoProcessoPenalidade.TabelaNaoAceitos = ""
        Me.prTipoProcessoPenalidade.TabIndex = 3
        Me.prTipoProcessoPenalidade.TextValor = 0
        Me.prTipoProcessoPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoProcessoPenalidade.UsarAceitosNaoAceitos = False
        Me.prTipoProcessoPenalidade.UseWaitCursor = Nothing
        Me.prTipoProcessoPenalidade.VlrMaxDecimais = CType(0, Short)
        Me.prTipoProcessoPenalidade.VlrMaxTamanho = CType(0, Short)
        '
        'prFato
        '
        Me.prFato.AccessibleRole = Nothing
        Me.prFato.AceitaAcentos = False
        Me.prFato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prFato.AutoCompleteMask = False
        Me.prFato.AutoScrollMargin = Nothing
        Me.prFato.AutoScrollMinSize = Nothing
        Me.prFato.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFato.BackColor = System.Drawing.Color.Transparent
        Me.prFato.BackgroundImage = Nothing
        Me.prFato.BackgroundImageLayout = Nothing
        Me.prFato.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFato.BorderStyle = Nothing
        Me.prFato.CausesValidation = Nothing
        Me.prFato.ComMascara = False
        Me.prFato.Enabled = False
        Me.prFato.LabelText = "Fato:"
        Me.prFato.LeftControl = 140
        Me.prFato.LimpaQuandoZero = True
        Me.prFato.Location = New System.Drawing.Point(16, 110)
        Me.prFato.Mask = ""
        Me.prFato.MaxLenght = 0
        Me.prFato.MaxLength = 0
        Me.prFato.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFato.Multiline = False
        Me.prFato.Name = "prFato"
        Me.prFato.NoBorderReadOnly = True
        Me.prFato.ReadOnly = True
        Me.prFato.ReadOnly_ = True
        Me.prFato.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFato.SelectedText = ""
        Me.prFato.SelectionLength = 0
        Me.prFato.SelectionStart = 0
        Me.prFato.Size = New System.Drawing.Size(603, 20)
        Me.prFato.SomenteMaiusculas = False
        Me.prFato.TabelaAceitos = ""
        Me.prFato.TabelaNaoAceitos = ""
        Me.prFato.TabIndex = 4
        Me.prFato.TextValor = 0
        Me.prFato.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prFato.UsarAceitosNaoAceitos = False
        Me.prFato.UseWaitCursor = Nothing
        Me.prFato.VlrMaxDecimais = CType(0, Short)
        Me.prFato.VlrMaxTamanho = CType(0, Short)
        '
        'prNomeCondutor
        '
        Me.prNomeCondutor.AccessibleRole = Nothing
        Me.prNomeCondutor.AceitaAcentos = False
        Me.prNomeCondutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prNomeCondutor.AutoCompleteMask = False
        Me.prNomeCondutor.AutoScrollMargin = Nothing
        Me.prNomeCondutor.AutoScrollMinSize = Nothing
        Me.prNomeCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomeCondutor.BackColor = System.Drawing.Color.Transparent
        Me.prNomeCondutor.BackgroundImage = Nothing
        Me.prNomeCondutor.BackgroundImageLayout = Nothing
        Me.prNomeCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeCondutor.BorderStyle = Nothing
        Me.prNomeCondutor.CausesValidation = Nothing
        Me.prNomeCondutor.ComMascara = False
        Me.prNomeCondutor.Enabled = False
        Me.prNomeCondutor.LabelText = "Nome Condutor:"
        Me.prNomeCondutor.LeftControl = 140
        Me.prNomeCondutor.LimpaQuandoZero = True
        Me.prNomeCondutor.Location = New System.Drawing.Point(16, 133)
        Me.prNomeCondutor.Mask = ""
        Me.prNomeCondutor.MaxLenght = 0
        Me.prNomeCondutor.MaxLength = 0
        Me.prNomeCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNomeCondutor.Multiline = False
        Me.prNomeCondutor.Name = "prNomeCondutor"
        Me.prNomeCondutor.NoBorderReadOnly = True
        Me.prNomeCondutor.ReadOnly = True
        Me.prNomeCondutor.ReadOnly_ = True
        Me.prNomeCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeCondutor.SelectedText = ""
        Me.prNomeCondutor.SelectionLength = 0
        Me.prNomeCondutor.SelectionStart = 0
        Me.prNomeCondutor.Size = New System.Drawing.Size(603, 20)
        Me.prNomeCondutor.SomenteMaiusculas = True
        Me.prNomeCondutor.TabelaAceitos = ""
        Me.prNomeCondutor.TabelaNaoAceitos = ""
        Me.prNomeCondutor.TabIndex = 5
        Me.prNomeCondutor.TextValor = 0
        Me.prNomeCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeCondutor.UsarAceitosNaoAceitos = False
        Me.prNomeCondutor.UseWaitCursor = Nothing
        Me.prNomeCondutor.VlrMaxDecimais = CType(0, Short)
        Me.prNomeCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'prCNH
        '
        Me.prCNH.AccessibleRole = Nothing
        Me.prCNH.AceitaAcentos = False
        Me.prCNH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.prCNH.Enabled = False
        Me.prCNH.LabelText = "CNH:"
        Me.prCNH.LeftControl = 140
        Me.prCNH.LimpaQuandoZero = True
        Me.prCNH.Location = New System.Drawing.Point(16, 159)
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
        Me.prCNH.Size = New System.Drawing.Size(603, 20)
        Me.prCNH.SomenteMaiusculas = False
        Me.prCNH.TabelaAceitos = ""
        Me.prCNH.TabelaNaoAceitos = ""
        Me.prCNH.TabIndex = 6
        Me.prCNH.TextValor = 0
        Me.prCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCNH.UsarAceitosNaoAceitos = False
        Me.prCNH.UseWaitCursor = Nothing
        Me.prCNH.VlrMaxDecimais = CType(0, Short)
        Me.prCNH.VlrMaxTamanho = CType(0, Short)
        '
        'prUFOrigem
        '
        Me.prUFOrigem.AccessibleRole = Nothing
        Me.prUFOrigem.AceitaAcentos = False
        Me.prUFOrigem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prUFOrigem.AutoCompleteMask = False
        Me.prUFOrigem.AutoScrollMargin = Nothing
        Me.prUFOrigem.AutoScrollMinSize = Nothing
        Me.prUFOrigem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prUFOrigem.BackColor = System.Drawing.Color.Transparent
        Me.prUFOrigem.BackgroundImage = Nothing
        Me.prUFOrigem.BackgroundImageLayout = Nothing
        Me.prUFOrigem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prUFOrigem.BorderStyle = Nothing
        Me.prUFOrigem.CausesValidation = Nothing
        Me.prUFOrigem.ComMascara = False
        Me.prUFOrigem.Enabled = False
        Me.prUFOrigem.LabelText = "UF Origem:"
        Me.prUFOrigem.LeftControl = 140
        Me.prUFOrigem.LimpaQuandoZero = True
        Me.prUFOrigem.Location = New System.Drawing.Point(16, 244)
        Me.prUFOrigem.Mask = ""
        Me.prUFOrigem.MaxLenght = 0
        Me.prUFOrigem.MaxLength = 0
        Me.prUFOrigem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prUFOrigem.Multiline = False
        Me.prUFOrigem.Name = "prUFOrigem"
        Me.prUFOrigem.NoBorderReadOnly = True
        Me.prUFOrigem.ReadOnly = True
        Me.prUFOrigem.ReadOnly_ = True
        Me.prUFOrigem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUFOrigem.SelectedText = ""
        Me.prUFOrigem.SelectionLength = 0
        Me.prUFOrigem.SelectionStart = 0
        Me.prUFOrigem.Size = New System.Drawing.Size(603, 20)
        Me.prUFOrigem.SomenteMaiusculas = False
        Me.prUFOrigem.TabelaAceitos = ""
        Me.prUFOrigem.TabelaNaoAceitos = ""
        Me.prUFOrigem.TabIndex = 9
        Me.prUFOrigem.TextValor = 0
        Me.prUFOrigem.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUFOrigem.UsarAceitosNaoAceitos = False
        Me.prUFOrigem.UseWaitCursor = Nothing
        Me.prUFOrigem.VlrMaxDecimais = CType(0, Short)
        Me.prUFOrigem.VlrMaxTamanho = CType(0, Short)
        '
        'prObservacao
        '
        Me.prObservacao.AccessibleRole = Nothing
        Me.prObservacao.AceitaAcentos = False
        Me.prObservacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prObservacao.AutoCompleteMask = False
        Me.prObservacao.AutoScrollMargin = Nothing
        Me.prObservacao.AutoScrollMinSize = Nothing
        Me.prObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObservacao.BackColor = System.Drawing.Color.Transparent
        Me.prObservacao.BackgroundImage = Nothing
        Me.prObservacao.BackgroundImageLayout = Nothing
        Me.prObservacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObservacao.BorderStyle = Nothing
        Me.prObservacao.CausesValidation = Nothing
        Me.prObservacao.ComMascara = False
        Me.prObservacao.Enabled = False
        Me.prObservacao.LabelText = "Observação:"
        Me.prObservacao.LeftControl = 140
        Me.prObservacao.LimpaQuandoZero = True
        Me.prObservacao.Location = New System.Drawing.Point(16, 270)
        Me.prObservacao.Mask = ""
        Me.prObservacao.MaxLenght = 0
        Me.prObservacao.MaxLength = 0
        Me.prObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObservacao.Multiline = True
        Me.prObservacao.Name = "prObservacao"
        Me.prObservacao.NoBorderReadOnly = True
        Me.prObservacao.ReadOnly = False
        Me.prObservacao.ReadOnly_ = False
        Me.prObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObservacao.SelectedText = ""
        Me.prObservacao.SelectionLength = 0
        Me.prObservacao.SelectionStart = 0
        Me.prObservacao.Size = New System.Drawing.Size(603, 76)
        Me.prObservacao.SomenteMaiusculas = False
        Me.prObservacao.TabelaAceitos = ""
        Me.prObservacao.TabelaNaoAceitos = ""
        Me.prObservacao.TabIndex = 10
        Me.prObservacao.TextValor = 0
        Me.prObservacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObservacao.UsarAceitosNaoAceitos = False
        Me.prObservacao.UseWaitCursor = Nothing
        Me.prObservacao.VlrMaxDecimais = CType(0, Short)
        Me.prObservacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDataMigracao
        '
        Me.prDataMigracao.AccessibleRole = Nothing
        Me.prDataMigracao.AceitaAcentos = False
        Me.prDataMigracao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prDataMigracao.AutoCompleteMask = False
        Me.prDataMigracao.AutoScrollMargin = Nothing
        Me.prDataMigracao.AutoScrollMinSize = Nothing
        Me.prDataMigracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataMigracao.BackColor = System.Drawing.Color.Transparent
        Me.prDataMigracao.BackgroundImage = Nothing
        Me.prDataMigracao.BackgroundImageLayout = Nothing
        Me.prDataMigracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataMigracao.BorderStyle = Nothing
        Me.prDataMigracao.CausesValidation = Nothing
        Me.prDataMigracao.ComMascara = False
        Me.prDataMigracao.Enabled = False
        Me.prDataMigracao.LabelText = "Data Migração:"
        Me.prDataMigracao.LeftControl = 140
        Me.prDataMigracao.LimpaQuandoZero = True
        Me.prDataMigracao.Location = New System.Drawing.Point(16, 187)
        Me.prDataMigracao.Mask = ""
        Me.prDataMigracao.MaxLenght = 0
        Me.prDataMigracao.MaxLength = 0
        Me.prDataMigracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataMigracao.Multiline = False
        Me.prDataMigracao.Name = "prDataMigracao"
        Me.prDataMigracao.NoBorderReadOnly = True
        Me.prDataMigracao.ReadOnly = True
        Me.prDataMigracao.ReadOnly_ = True
        Me.prDataMigracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataMigracao.SelectedText = ""
        Me.prDataMigracao.SelectionLength = 0
        Me.prDataMigracao.SelectionStart = 0
        Me.prDataMigracao.Size = New System.Drawing.Size(603, 20)
        Me.prDataMigracao.SomenteMaiusculas = False
        Me.prDataMigracao.TabelaAceitos = ""
        Me.prDataMigracao.TabelaNaoAceitos = ""
        Me.prDataMigracao.TabIndex = 7
        Me.prDataMigracao.TextValor = 0
        Me.prDataMigracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataMigracao.UsarAceitosNaoAceitos = False
        Me.prDataMigracao.UseWaitCursor = Nothing
        Me.prDataMigracao.VlrMaxDecimais = CType(0, Short)
        Me.prDataMigracao.VlrMaxTamanho = CType(0, Short)
        '
        'prNumProcessoSSD
        '
        Me.prNumProcessoSSD.AccessibleRole = Nothing
        Me.prNumProcessoSSD.AceitaAcentos = False
        Me.prNumProcessoSSD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prNumProcessoSSD.AutoCompleteMask = False
        Me.prNumProcessoSSD.AutoScrollMargin = Nothing
        Me.prNumProcessoSSD.AutoScrollMinSize = Nothing
        Me.prNumProcessoSSD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNumProcessoSSD.BackColor = System.Drawing.Color.Transparent
        Me.prNumProcessoSSD.BackgroundImage = Nothing
        Me.prNumProcessoSSD.BackgroundImageLayout = Nothing
        Me.prNumProcessoSSD.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNumProcessoSSD.BorderStyle = Nothing
        Me.prNumProcessoSSD.CausesValidation = Nothing
        Me.prNumProcessoSSD.ComMascara = False
        Me.prNumProcessoSSD.Enabled = False
        Me.prNumProcessoSSD.LabelText = "Nº Processo SDD (GPD):"
        Me.prNumProcessoSSD.LeftControl = 140
        Me.prNumProcessoSSD.LimpaQuandoZero = True
        Me.prNumProcessoSSD.Location = New System.Drawing.Point(18, 213)
        Me.prNumProcessoSSD.Mask = ""
        Me.prNumProcessoSSD.MaxLenght = 0
        Me.prNumProcessoSSD.MaxLength = 0
        Me.prNumProcessoSSD.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNumProcessoSSD.Multiline = False
        Me.prNumProcessoSSD.Name = "prNumProcessoSSD"
        Me.prNumProcessoSSD.NoBorderReadOnly = True
        Me.prNumProcessoSSD.ReadOnly = True
        Me.prNumProcessoSSD.ReadOnly_ = True
        Me.prNumProcessoSSD.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNumProcessoSSD.SelectedText = ""
        Me.prNumProcessoSSD.SelectionLength = 0
        Me.prNumProcessoSSD.SelectionStart = 0
        Me.prNumProcessoSSD.Size = New System.Drawing.Size(601, 20)
        Me.prNumProcessoSSD.SomenteMaiusculas = False
        Me.prNumProcessoSSD.TabelaAceitos = ""
        Me.prNumProcessoSSD.TabelaNaoAceitos = ""
        Me.prNumProcessoSSD.TabIndex = 8
        Me.prNumProcessoSSD.TextValor = 0
        Me.prNumProcessoSSD.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNumProcessoSSD.UsarAceitosNaoAceitos = False
        Me.prNumProcessoSSD.UseWaitCursor = Nothing
        Me.prNumProcessoSSD.VlrMaxDecimais = CType(0, Short)
        Me.prNumProcessoSSD.VlrMaxTamanho = CType(0, Short)
        '
        'prPontosBaixado
        '
        Me.prPontosBaixado.AccessibleRole = Nothing
        Me.prPontosBaixado.AceitaAcentos = False
        Me.prPontosBaixado.AutoCompleteMask = False
        Me.prPontosBaixado.AutoScrollMargin = Nothing
        Me.prPontosBaixado.AutoScrollMinSize = Nothing
        Me.prPontosBaixado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosBaixado.BackColor = System.Drawing.Color.Transparent
        Me.prPontosBaixado.BackgroundImage = Nothing
        Me.prPontosBaixado.BackgroundImageLayout = Nothing
        Me.prPontosBaixado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosBaixado.BorderStyle = Nothing
        Me.prPontosBaixado.CausesValidation = Nothing
        Me.prPontosBaixado.ComMascara = False
        Me.prPontosBaixado.LabelText = "Pontos Baixados: "
        Me.prPontosBaixado.LeftControl = 95
        Me.prPontosBaixado.LimpaQuandoZero = True
        Me.prPontosBaixado.Location = New System.Drawing.Point(185, 53)
        Me.prPontosBaixado.Mask = ""
        Me.prPontosBaixado.MaxLenght = 0
        Me.prPontosBaixado.MaxLength = 0
        Me.prPontosBaixado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosBaixado.Multiline = False
        Me.prPontosBaixado.Name = "prPontosBaixado"
        Me.prPontosBaixado.NoBorderReadOnly = True
        Me.prPontosBaixado.ReadOnly = True
        Me.prPontosBaixado.ReadOnly_ = True
        Me.prPontosBaixado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosBaixado.SelectedText = ""
        Me.prPontosBaixado.SelectionLength = 0
        Me.prPontosBaixado.SelectionStart = 0
        Me.prPontosBaixado.Size = New System.Drawing.Size(147, 20)
        Me.prPontosBaixado.SomenteMaiusculas = False
        Me.prPontosBaixado.TabelaAceitos = ""
        Me.prPontosBaixado.TabelaNaoAceitos = ""
        Me.prPontosBaixado.TabIndex = 1
        Me.prPontosBaixado.TextValor = 0
        Me.prPontosBaixado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosBaixado.UsarAceitosNaoAceitos = False
        Me.prPontosBaixado.UseWaitCursor = Nothing
        Me.prPontosBaixado.VlrMaxDecimais = CType(0, Short)
        Me.prPontosBaixado.VlrMaxTamanho = CType(0, Short)
        '
        'prPontosSuspenso
        '
        Me.prPontosSuspenso.AccessibleRole = Nothing
        Me.prPontosSuspenso.AceitaAcentos = False
        Me.prPontosSuspenso.AutoCompleteMask = False
        Me.prPontosSuspenso.AutoScrollMargin = Nothing
        Me.prPontosSuspenso.AutoScrollMinSize = Nothing
        Me.prPontosSuspenso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosSuspenso.BackColor = System.Drawing.Color.Transparent
        Me.prPontosSuspenso.BackgroundImage = Nothing
        Me.prPontosSuspenso.BackgroundImageLayout = Nothing
        Me.prPontosSuspenso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosSuspenso.BorderStyle = Nothing
        Me.prPontosSuspenso.CausesValidation = Nothing
        Me.prPontosSuspenso.ComMascara = False
        Me.prPontosSuspenso.LabelText = "Pontos Suspensos: "
        Me.prPontosSuspenso.LeftControl = 105
        Me.prPontosSuspenso.LimpaQuandoZero = True
        Me.prPontosSuspenso.Location = New System.Drawing.Point(13, 55)
        Me.prPontosSuspenso.Mask = ""
        Me.prPontosSuspenso.MaxLenght = 0
        Me.prPontosSuspenso.MaxLength = 0
        Me.prPontosSuspenso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosSuspenso.Multiline = False
        Me.prPontosSuspenso.Name = "prPontosSuspenso"
        Me.prPontosSuspenso.NoBorderReadOnly = True
        Me.prPontosSuspenso.ReadOnly = True
        Me.prPontosSuspenso.ReadOnly_ = True
        Me.prPontosSuspenso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosSuspenso.SelectedText = ""
        Me.prPontosSuspenso.SelectionLength = 0
        Me.prPontosSuspenso.SelectionStart = 0
        Me.prPontosSuspenso.Size = New System.Drawing.Size(171, 20)
        Me.prPontosSuspenso.SomenteMaiusculas = False
        Me.prPontosSuspenso.TabelaAceitos = ""
        Me.prPontosSuspenso.TabelaNaoAceitos = ""
        Me.prPontosSuspenso.TabIndex = 6
        Me.prPontosSuspenso.TextValor = 0
        Me.prPontosSuspenso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosSuspenso.UsarAceitosNaoAceitos = False
        Me.prPontosSuspenso.UseWaitCursor = Nothing
        Me.prPontosSuspenso.VlrMaxDecimais = CType(0, Short)
        Me.prPontosSuspenso.VlrMaxTamanho = CType(0, Short)
        '
        'prPontosValidos
        '
        Me.prPontosValidos.AccessibleRole = Nothing
        Me.prPontosValidos.AceitaAcentos = False
        Me.prPontosValidos.AutoCompleteMask = False
        Me.prPontosValidos.AutoScrollMargin = Nothing
        Me.prPontosValidos.AutoScrollMinSize = Nothing
        Me.prPontosValidos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosValidos.BackColor = System.Drawing.Color.Transparent
        Me.prPontosValidos.BackgroundImage = Nothing
        Me.prPontosValidos.BackgroundImageLayout = Nothing
        Me.prPontosValidos.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosValidos.BorderStyle = Nothing
        Me.prPontosValidos.CausesValidation = Nothing
        Me.prPontosValidos.ComMascara = False
        Me.prPontosValidos.LabelText = "Pontos Válidos: "
        Me.prPontosValidos.LeftControl = 95
        Me.prPontosValidos.LimpaQuandoZero = True
        Me.prPontosValidos.Location = New System.Drawing.Point(185, 29)
        Me.prPontosValidos.Mask = ""
        Me.prPontosValidos.MaxLenght = 0
        Me.prPontosValidos.MaxLength = 0
        Me.prPontosValidos.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosValidos.Multiline = False
        Me.prPontosValidos.Name = "prPontosValidos"
        Me.prPontosValidos.NoBorderReadOnly = True
        Me.prPontosValidos.ReadOnly = True
        Me.prPontosValidos.ReadOnly_ = True
        Me.prPontosValidos.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosValidos.SelectedText = ""
        Me.prPontosValidos.SelectionLength = 0
        Me.prPontosValidos.SelectionStart = 0
        Me.prPontosValidos.Size = New System.Drawing.Size(147, 20)
        Me.prPontosValidos.SomenteMaiusculas = False
        Me.prPontosValidos.TabelaAceitos = ""
        Me.prPontosValidos.TabelaNaoAceitos = ""
        Me.prPontosValidos.TabIndex = 0
        Me.prPontosValidos.TextValor = 0
        Me.prPontosValidos.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosValidos.UsarAceitosNaoAceitos = False
        Me.prPontosValidos.UseWaitCursor = Nothing
        Me.prPontosValidos.VlrMaxDecimais = CType(0, Short)
        Me.prPontosValidos.VlrMaxTamanho = CType(0, Short)
        '
        'prPontosTotal
        '
        Me.prPontosTotal.AccessibleRole = Nothing
        Me.prPontosTotal.AceitaAcentos = False
        Me.prPontosTotal.AutoCompleteMask = False
        Me.prPontosTotal.AutoScrollMargin = Nothing
        Me.prPontosTotal.AutoScrollMinSize = Nothing
        Me.prPontosTotal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosTotal.BackColor = System.Drawing.Color.Transparent
        Me.prPontosTotal.BackgroundImage = Nothing
        Me.prPontosTotal.BackgroundImageLayout = Nothing
        Me.prPontosTotal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosTotal.BorderStyle = Nothing
        Me.prPontosTotal.CausesValidation = Nothing
        Me.prPontosTotal.ComMascara = False
        Me.prPontosTotal.LabelText = "Pontos Total: "
        Me.prPontosTotal.LeftControl = 105
        Me.prPontosTotal.LimpaQuandoZero = True
        Me.prPontosTotal.Location = New System.Drawing.Point(13, 29)
        Me.prPontosTotal.Mask = ""
        Me.prPontosTotal.MaxLenght = 0
        Me.prPontosTotal.MaxLength = 0
        Me.prPontosTotal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosTotal.Multiline = False
        Me.prPontosTotal.Name = "prPontosTotal"
        Me.prPontosTotal.NoBorderReadOnly = True
        Me.prPontosTotal.ReadOnly = True
        Me.prPontosTotal.ReadOnly_ = True
        Me.prPontosTotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosTotal.SelectedText = ""
        Me.prPontosTotal.SelectionLength = 0
        Me.prPontosTotal.SelectionStart = 0
        Me.prPontosTotal.Size = New System.Drawing.Size(171, 20)
        Me.prPontosTotal.SomenteMaiusculas = False
        Me.prPontosTotal.TabelaAceitos = ""
        Me.prPontosTotal.TabelaNaoAceitos = ""
        Me.prPontosTotal.TabIndex = 5
        Me.prPontosTotal.TextValor = 0
        Me.prPontosTotal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosTotal.UsarAceitosNaoAceitos = False
        Me.prPontosTotal.UseWaitCursor = Nothing
        Me.prPontosTotal.VlrMaxDecimais = CType(0, Short)
        Me.prPontosTotal.VlrMaxTamanho = CType(0, Short)
        '
        'prLstInfracoes
        '
        Me.prLstInfracoes.AccessibleRole = Nothing
        Me.prLstInfracoes.AlturaCriterio = 80
        Me.prLstInfracoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prLstInfracoes.AutoScroll = True
        Me.prLstInfracoes.AutoScrollMargin = Nothing
        Me.prLstInfracoes.AutoScrollMinSize = Nothing
        Me.prLstInfracoes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLstInfracoes.BackgroundImage = Nothing
        Me.prLstInfracoes.BackgroundImageLayout = Nothing
        Me.prLstInfracoes.BarraCriteriosInfoMsg = Nothing
        Me.prLstInfracoes.BarraCriteriosSSTab = Nothing
        Me.prLstInfracoes.BarraStatus = True
        Me.prLstInfracoes.BorderStyle = Nothing
        Me.prLstInfracoes.BotaoDetalhesAlturaBotao = 35
        Me.prLstInfracoes.BotaoDetalhesGerarBotao = True
        Me.prLstInfracoes.BotaoDetalhesTitulo = "Consulta AIT"
        Me.prLstInfracoes.BotaoDetalhesTituloBotao = "Consulta AIT"
        Me.prLstInfracoes.BotaoDetalhesToolTip = "Detalhes"
        Me.prLstInfracoes.BotaoDetalhesVisible = True
        Me.prLstInfracoes.BotaoEditarAlturaBotao = 23
        Me.prLstInfracoes.BotaoEditarGerarBotao = False
        Me.prLstInfracoes.BotaoEditarTitulo = "Editar..."
        Me.prLstInfracoes.BotaoEditarTituloBotao = "Editar..."
        Me.prLstInfracoes.BotaoEditarToolTip = "Editar"
        Me.prLstInfracoes.BotaoEditarVisible = False
        Me.prLstInfracoes.BotaoExcluirAlturaBotao = 23
        Me.prLstInfracoes.BotaoExcluirGerarBotao = False
        Me.prLstInfracoes.BotaoExcluirTitulo = "Excluir"
        Me.prLstInfracoes.BotaoExcluirTituloBotao = "Excluir"
        Me.prLstInfracoes.BotaoExcluirToolTip = "Excluir"
        Me.prLstInfracoes.BotaoExcluirVisible = False
        Me.prLstInfracoes.BotaoImprimirEnable = False
        Me.prLstInfracoes.BotaoImprimirText = "Imprimir"
        Me.prLstInfracoes.BotaoImprimirVisible = True
        Me.prLstInfracoes.BotaoLimparVisible = False
        Me.prLstInfracoes.BotaoLocalizarDefault = False
        Me.prLstInfracoes.BotaoLocalizarEnable = True
        Me.prLstInfracoes.BotaoLocalizarText = "Localizar"
        Me.prLstInfracoes.BotaoLocalizarVisible = False
        Me.prLstInfracoes.BotaoMovBaixo = True
        Me.prLstInfracoes.BotaoMovCima = True
        Me.prLstInfracoes.BotaoNovoAlturaBotao = 35
        Me.prLstInfracoes.BotaoNovoGerarBotao = False
        Me.prLstInfracoes.BotaoNovoTitulo = "Novo..."
        Me.prLstInfracoes.BotaoNovoTituloBotao = "Novo..."
        Me.prLstInfracoes.BotaoNovoToolTip = "Novo"
        Me.prLstInfracoes.BotaoNovoVisible = False
        Me.prLstInfracoes.BotaoOkEnabled = True
        Me.prLstInfracoes.BotaoOkTitulo = "OK"
        Me.prLstInfracoes.BotaoRodapeEnable = False
        Me.prLstInfracoes.BotaoRodapeText = "Mais"
        Me.prLstInfracoes.BotaoRodapeVisible = True
        Me.prLstInfracoes.BotoesAlinharAoTopoDoGrid = True
        Me.prLstInfracoes.BotoesFecharAjuda = False
        Me.prLstInfracoes.BotoesLaterais = True
        Me.prLstInfracoes.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLstInfracoes.CabecalhoColunasVisivel = True
        Me.prLstInfracoes.CabecalhoMultiLinha = False
        Me.prLstInfracoes.CabecalhoTituloImpressao = Nothing
        Me.prLstInfracoes.CausesValidation = Nothing
        Me.prLstInfracoes.CheckBoxes = False
        data.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        data.ColunaFinal = -1
        data.ColunaInicial = -1
        data.ColunaPai = ""
        data.DataPropertyName = ""
        data.HeaderText = "Data"
        data.Historico_PRCombos = ""
        data.Mascara = ""
        data.Mostrar_Codigo_Dominio = False
        data.Name = "data"
        data.Nivel = 0
        data.Ordenavel = True
        data.ReadOnly = True
        data.ReadOnly_ = True
        data.Somatorio = False
        data.Tabela_Dominio = ""
        data.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        data.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        data.Visible = True
        data.Width = 55
        hora.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        hora.ColunaFinal = -1
        hora.ColunaInicial = -1
        hora.ColunaPai = ""
        hora.DataPropertyName = ""
        hora.HeaderText = "Hora"
        hora.Historico_PRCombos = ""
        hora.Mascara = ""
        hora.Mostrar_Codigo_Dominio = False
        hora.Name = "hora"
        hora.Nivel = 0
        hora.Ordenavel = True
        hora.ReadOnly = True
        hora.ReadOnly_ = True
        hora.Somatorio = False
        hora.Tabela_Dominio = ""
        hora.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        hora.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        hora.Visible = True
        hora.Width = 55
        oat.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        oat.ColunaFinal = -1
        oat.ColunaInicial = -1
        oat.ColunaPai = ""
        oat.DataPropertyName = ""
        oat.HeaderText = "Órgão Fiscalizador"
        oat.Historico_PRCombos = ""
        oat.Mascara = ""
        oat.Mostrar_Codigo_Dominio = False
        oat.Name = "oat"
        oat.Nivel = 0
        oat.Ordenavel = True
        oat.ReadOnly = True
        oat.ReadOnly_ = True
        oat.Somatorio = False
        oat.Tabela_Dominio = ""
        oat.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        oat.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        oat.Visible = True
        oat.Width = 109
        nsuAinfr.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nsuAinfr.ColunaFinal = -1
        nsuAinfr.ColunaInicial = -1
        nsuAinfr.ColunaPai = ""
        nsuAinfr.DataPropertyName = ""
        nsuAinfr.HeaderText = "Série"
        nsuAinfr.Historico_PRCombos = ""
        nsuAinfr.Mascara = ""
        nsuAinfr.Mostrar_Codigo_Dominio = False
        nsuAinfr.Name = "nsuAinfr"
        nsuAinfr.Nivel = 0
        nsuAinfr.Ordenavel = True
        nsuAinfr.ReadOnly = True
        nsuAinfr.ReadOnly_ = True
        nsuAinfr.Somatorio = False
        nsuAinfr.Tabela_Dominio = ""
        nsuAinfr.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        nsuAinfr.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        nsuAinfr.Visible = True
        nsuAinfr.Width = 56
        infracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        infracao.ColunaFinal = -1
        infracao.ColunaInicial = -1
        infracao.ColunaPai = ""
        infracao.DataPropertyName = ""
        infracao.HeaderText = "Infração"
        infracao.Historico_PRCombos = ""
        infracao.Mascara = ""
        infracao.Mostrar_Codigo_Dominio = False
        infracao.Name = "infracao"
        infracao.Nivel = 0
        infracao.Ordenavel = True
        infracao.ReadOnly = True
        infracao.ReadOnly_ = True
        infracao.Somatorio = False
        infracao.Tabela_Dominio = ""
        infracao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        infracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        infracao.Visible = True
        infracao.Width = 71
        artigo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        artigo.ColunaFinal = -1
        artigo.ColunaInicial = -1
        artigo.ColunaPai = ""
        artigo.DataPropertyName = ""
        artigo.HeaderText = "Artigo"
        artigo.Historico_PRCombos = ""
        artigo.Mascara = ""
        artigo.Mostrar_Codigo_Dominio = False
        artigo.Name = "artigo"
        artigo.Nivel = 0
        artigo.Ordenavel = True
        artigo.ReadOnly = True
        artigo.ReadOnly_ = True
        artigo.Somatorio = False
        artigo.Tabela_Dominio = ""
        artigo.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        artigo.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        artigo.Visible = True
        artigo.Width = 59
        localInfracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        localInfracao.ColunaFinal = -1
        localInfracao.ColunaInicial = -1
        localInfracao.ColunaPai = ""
        localInfracao.DataPropertyName = ""
        localInfracao.HeaderText = "Local Infração"
        localInfracao.Historico_PRCombos = ""
        localInfracao.Mascara = ""
        localInfracao.Mostrar_Codigo_Dominio = False
        localInfracao.Name = "localInfracao"
        localInfracao.Nivel = 0
        localInfracao.Ordenavel = True
        localInfracao.ReadOnly = True
        localInfracao.ReadOnly_ = True
        localInfracao.Somatorio = False
        localInfracao.Tabela_Dominio = ""
        localInfracao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        localInfracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        localInfracao.Visible = True
        localInfracao.Width = 92
        pontos.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        pontos.ColunaFinal = -1
        pontos.ColunaInicial = -1
        pontos.ColunaPai = ""
        pontos.DataPropertyName = ""
        pontos.HeaderText = "Pontos"
        pontos.Historico_PRCombos = ""
        pontos.Mascara = ""
        pontos.Mostrar_Codigo_Dominio = False
        pontos.Name = "pontos"
        pontos.Nivel = 0
        pontos.Ordenavel = True
        pontos.ReadOnly = True
        pontos.ReadOnly_ = True
        pontos.Somatorio = False
        pontos.Tabela_Dominio = ""
        pontos.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        pontos.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        pontos.Visible = True
        pontos.Width = 65
        motCancInfracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        motCancInfracao.ColunaFinal = -1
        motCancInfracao.ColunaInicial = -1
        motCancInfracao.ColunaPai = ""
        motCancInfracao.DataPropertyName = ""
        motCancInfracao.HeaderText = "Motivo de Cancelamento no PSDD"
        motCancInfracao.Historico_PRCombos = ""
        motCancInfracao.Mascara = ""
        motCancInfracao.Mostrar_Codigo_Dominio = False
        motCancInfracao.Name = "motCancInfracao"
        motCancInfracao.Nivel = 0
        motCancInfracao.Ordenavel = True
        motCancInfracao.ReadOnly = True
        motCancInfracao.ReadOnly_ = True
        motCancInfracao.Somatorio = False
        motCancInfracao.Tabela_Dominio = ""
        motCancInfracao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        motCancInfracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        motCancInfracao.Visible = True
        motCancInfracao.Width = 153
        dthLimiteReativacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dthLimiteReativacao.ColunaFinal = -1
        dthLimiteReativacao.ColunaInicial = -1
        dthLimiteReativacao.ColunaPai = ""
        dthLimiteReativacao.DataPropertyName = ""
        dthLimiteReativacao.HeaderText = "Data Limite Reativação"
        dthLimiteReativacao.Historico_PRCombos = ""
        dthLimiteReativacao.Mascara = ""
        dthLimiteReativacao.Mostrar_Codigo_Dominio = False
        dthLimiteReativacao.Name = "dthLimiteReativacao"
        dthLimiteReativacao.Nivel = 0
        dthLimiteReativacao.Ordenavel = True
        dthLimiteReativacao.ReadOnly = True
        dthLimiteReativacao.ReadOnly_ = True
        dthLimiteReativacao.Somatorio = False
        dthLimiteReativacao.Tabela_Dominio = ""
        dthLimiteReativacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dthLimiteReativacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dthLimiteReativacao.Visible = True
        dthLimiteReativacao.Width = 131
        tipoResp.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tipoResp.ColunaFinal = -1
        tipoResp.ColunaInicial = -1
        tipoResp.ColunaPai = ""
        tipoResp.DataPropertyName = ""
        tipoResp.HeaderText = "Tipo Resp."
        tipoResp.Historico_PRCombos = ""
        tipoResp.Mascara = ""
        tipoResp.Mostrar_Codigo_Dominio = False
        tipoResp.Name = "tipoResp"
        tipoResp.Nivel = 0
        tipoResp.Ordenavel = True
        tipoResp.ReadOnly = True
        tipoResp.ReadOnly_ = True
        tipoResp.Somatorio = False
        tipoResp.Tabela_Dominio = ""
        tipoResp.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        tipoResp.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        tipoResp.Visible = True
        tipoResp.Width = 78
        placa.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        placa.ColunaFinal = -1
        placa.ColunaInicial = -1
        placa.ColunaPai = ""
        placa.DataPropertyName = ""
        placa.HeaderText = "Placa"
        placa.Historico_PRCombos = ""
        placa.Mascara = ""
        placa.Mostrar_Codigo_Dominio = False
        placa.Name = "placa"
        placa.Nivel = 0
        placa.Ordenavel = True
        placa.ReadOnly = True
        placa.ReadOnly_ = True
        placa.Somatorio = False
        placa.Tabela_Dominio = ""
        placa.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        placa.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        placa.Visible = True
        placa.Width = 59
        uf.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        uf.ColunaFinal = -1
        uf.ColunaInicial = -1
        uf.ColunaPai = ""
        uf.DataPropertyName = ""
        uf.HeaderText = "UF"
        uf.Historico_PRCombos = ""
        uf.Mascara = ""
        uf.Mostrar_Codigo_Dominio = False
        uf.Name = "uf"
        uf.Nivel = 0
        uf.Ordenavel = True
        uf.ReadOnly = True
        uf.ReadOnly_ = True
        uf.Somatorio = False
        uf.Tabela_Dominio = ""
        uf.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        uf.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        uf.Visible = True
        uf.Width = 46
        marca.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        marca.ColunaFinal = -1
        marca.ColunaInicial = -1
        marca.ColunaPai = ""
        marca.DataPropertyName = ""
        marca.HeaderText = "Marca"
        marca.Historico_PRCombos = ""
        marca.Mascara = ""
        marca.Mostrar_Codigo_Dominio = False
        marca.Name = "marca"
        marca.Nivel = 0
        marca.Ordenavel = True
        marca.ReadOnly = True
        marca.ReadOnly_ = True
        marca.Somatorio = False
        marca.Tabela_Dominio = ""
        marca.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        marca.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        marca.Visible = True
        marca.Width = 62
        situacaoAIT.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        situacaoAIT.ColunaFinal = -1
        situacaoAIT.ColunaInicial = -1
        situacaoAIT.ColunaPai = ""
        situacaoAIT.DataPropertyName = ""
        situacaoAIT.HeaderText = "Situação AIT"
        situacaoAIT.Historico_PRCombos = ""
        situacaoAIT.Mascara = ""
        situacaoAIT.Mostrar_Codigo_Dominio = False
        situacaoAIT.Name = "situacaoAIT"
        situacaoAIT.Nivel = 0
        situacaoAIT.Ordenavel = True
        situacaoAIT.ReadOnly = True
        situacaoAIT.ReadOnly_ = True
        situacaoAIT.Somatorio = False
        situacaoAIT.Tabela_Dominio = ""
        situacaoAIT.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        situacaoAIT.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        situacaoAIT.Visible = True
        situacaoAIT.Width = 87
        reutilizacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        reutilizacao.ColunaFinal = -1
        reutilizacao.ColunaInicial = -1
        reutilizacao.ColunaPai = ""
        reutilizacao.DataPropertyName = ""
        reutilizacao.HeaderText = "Reutilização"
        reutilizacao.Historico_PRCombos = ""
        reutilizacao.Mascara = ""
        reutilizacao.Mostrar_Codigo_Dominio = False
        reutilizacao.Name = "reutilizacao"
        reutilizacao.Nivel = 0
        reutilizacao.Ordenavel = True
        reutilizacao.ReadOnly = True
        reutilizacao.ReadOnly_ = True
        reutilizacao.Somatorio = False
        reutilizacao.Tabela_Dominio = ""
        reutilizacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        reutilizacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        reutilizacao.Visible = True
        reutilizacao.Width = 90
        Me.prLstInfracoes.Colunas.AddRange(New JalsaRia.ColunaED() {data, hora, oat, nsuAinfr, infracao, artigo, localInfracao, pontos, motCancInfracao, dthLimiteReativacao, tipoResp, placa, uf, marca, situacaoAIT, reutilizacao})
        Me.prLstInfracoes.ContadorPlural = "itens listados"
        Me.prLstInfracoes.ContadorSingular = "item listado"
        Me.prLstInfracoes.Controls.Add(Me.prPontosBaixado)
        Me.prLstInfracoes.Controls.Add(Me.prPontosTotal)
        Me.prLstInfracoes.Controls.Add(Me.prPontosSuspenso)
        Me.prLstInfracoes.Controls.Add(Me.prPontosValidos)
        Me.prLstInfracoes.Controls.Add(Me.lblPontuacao)
        Me.prLstInfracoes.Dialogo = False
        Me.prLstInfracoes.ExecutaEventoMenuClick = True
        Me.prLstInfracoes.GridLines = True
        Me.prLstInfracoes.InfoStatus = ""
        Me.prLstInfracoes.ItemEDSelecionado = Nothing
        Me.prLstInfracoes.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLstInfracoes.LinhaColunaBaseZERO = True
        Me.prLstInfracoes.ListaDragImage = Nothing
        Me.prLstInfracoes.Location = New System.Drawing.Point(3, 377)
        Me.prLstInfracoes.MultiSelect = True
        Me.prLstInfracoes.Name = "prLstInfracoes"
        Me.prLstInfracoes.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLstInfracoes.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLstInfracoes.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLstInfracoes.SelecaoDesabilitada = False
        Me.prLstInfracoes.Size = New System.Drawing.Size(616, 264)
        Me.prLstInfracoes.TabIndex = 3
        Me.prLstInfracoes.TemCriterios = True
        Me.prLstInfracoes.TotalizacaoAtiva = False
        Me.prLstInfracoes.UseWaitCursor = Nothing
        '
        'prListaProcVinculados
        '
        Me.prListaProcVinculados.AccessibleRole = Nothing
        Me.prListaProcVinculados.AlturaCriterio = 88
        Me.prListaProcVinculados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                      Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prListaProcVinculados.AutoScrollMargin = Nothing
        Me.prListaProcVinculados.AutoScrollMinSize = Nothing
        Me.prListaProcVinculados.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaProcVinculados.BackgroundImage = Nothing
        Me.prListaProcVinculados.BackgroundImageLayout = Nothing
        Me.prListaProcVinculados.BarraCriteriosInfoMsg = Nothing
        Me.prListaProcVinculados.BarraCriteriosSSTab = Nothing
        Me.prListaProcVinculados.BarraStatus = True
        Me.prListaProcVinculados.BorderStyle = Nothing
        Me.prListaProcVinculados.BotaoDetalhesAlturaBotao = 23
        Me.prListaProcVinculados.BotaoDetalhesGerarBotao = True
        Me.prListaProcVinculados.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaProcVinculados.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaProcVinculados.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaProcVinculados.BotaoDetalhesVisible = False
        Me.prListaProcVinculados.BotaoEditarAlturaBotao = 23
        Me.prListaProcVinculados.BotaoEditarGerarBotao = True
        Me.prListaProcVinculados.BotaoEditarTitulo = "Editar..."
        Me.prListaProcVinculados.BotaoEditarTituloBotao = "Editar..."
        Me.prListaProcVinculados.BotaoEditarToolTip = "Editar"
        Me.prListaProcVinculados.BotaoEditarVisible = True
        Me.prListaProcVinculados.BotaoExcluirAlturaBotao = 23
        Me.prListaProcVinculados.BotaoExcluirGerarBotao = True
        Me.prListaProcVinculados.BotaoExcluirTitulo = "Excluir"
        Me.prListaProcVinculados.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaProcVinculados.BotaoExcluirToolTip = "Excluir"
        Me.prListaProcVinculados.BotaoExcluirVisible = True
        Me.prListaProcVinculados.BotaoImprimirEnable = False
        Me.prListaProcVinculados.BotaoImprimirText = "Imprimir"
        Me.prListaProcVinculados.BotaoImprimirVisible = True
        Me.prListaProcVinculados.BotaoLimparVisible = True
        Me.prListaProcVinculados.BotaoLocalizarDefault = False
        Me.prListaProcVinculados.BotaoLocalizarEnable = True
        Me.prListaProcVinculados.BotaoLocalizarText = "Localizar"
        Me.prListaProcVinculados.BotaoLocalizarVisible = True
        Me.prListaProcVinculados.BotaoMovBaixo = True
        Me.prListaProcVinculados.BotaoMovCima = True
        Me.prListaProcVinculados.BotaoNovoAlturaBotao = 23
        Me.prListaProcVinculados.BotaoNovoGerarBotao = True
        Me.prListaProcVinculados.BotaoNovoTitulo = "Novo..."
        Me.prListaProcVinculados.BotaoNovoTituloBotao = "Novo..."
        Me.prListaProcVinculados.BotaoNovoToolTip = "Novo"
        Me.prListaProcVinculados.BotaoNovoVisible = True
        Me.prListaProcVinculados.BotaoOkEnabled = True
        Me.prListaProcVinculados.BotaoOkTitulo = "OK"
        Me.prListaProcVinculados.BotaoRodapeEnable = False
        Me.prListaProcVinculados.BotaoRodapeText = "Mais"
        Me.prListaProcVinculados.BotaoRodapeVisible = True
        Me.prListaProcVinculados.BotoesAlinharAoTopoDoGrid = True
        Me.prListaProcVinculados.BotoesFecharAjuda = True
        Me.prListaProcVinculados.BotoesLaterais = False
        Me.prListaProcVinculados.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaProcVinculados.CabecalhoColunasVisivel = True
        Me.prListaProcVinculados.CabecalhoMultiLinha = False
        Me.prListaProcVinculados.CabecalhoTituloImpressao = Nothing
        Me.prListaProcVinculados.CausesValidation = Nothing
        Me.prListaProcVinculados.CheckBoxes = False
        procVinculado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        procVinculado.ColunaFinal = -1
        procVinculado.ColunaInicial = -1
        procVinculado.ColunaPai = ""
        procVinculado.DataPropertyName = "codProcessoFormatado"
        procVinculado.HeaderText = "Processo"
        procVinculado.Historico_PRCombos = ""
        procVinculado.Mascara = ""
        procVinculado.Mostrar_Codigo_Dominio = False
        procVinculado.Name = "procVinculado"
        procVinculado.Nivel = 0
        procVinculado.Ordenavel = True
        procVinculado.ReadOnly = True
        procVinculado.ReadOnly_ = True
        procVinculado.Somatorio = False
        procVinculado.Tabela_Dominio = ""
        procVinculado.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        procVinculado.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        procVinculado.Visible = True
        procVinculado.Width = 76
        tipo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tipo.ColunaFinal = -1
        tipo.ColunaInicial = -1
        tipo.ColunaPai = ""
        tipo.DataPropertyName = "abreviatura"
        tipo.HeaderText = "Tipo"
        tipo.Historico_PRCombos = ""
        tipo.Mascara = ""
        tipo.Mostrar_Codigo_Dominio = False
        tipo.Name = "tipo"
        tipo.Nivel = 0
        tipo.Ordenavel = True
        tipo.ReadOnly = True
        tipo.ReadOnly_ = True
        tipo.Somatorio = False
        tipo.Tabela_Dominio = ""
        tipo.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        tipo.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        tipo.Visible = True
        tipo.Width = 53
        situacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        situacao.ColunaFinal = -1
        situacao.ColunaInicial = -1
        situacao.ColunaPai = ""
        situacao.DataPropertyName = "situacaoVinc"
        situacao.HeaderText = "Situação Vínculo"
        situacao.Historico_PRCombos = ""
        situacao.Mascara = ""
        situacao.Mostrar_Codigo_Dominio = False
        situacao.Name = "situacao"
        situacao.Nivel = 0
        situacao.Ordenavel = True
        situacao.ReadOnly = True
        situacao.ReadOnly_ = True
        situacao.Somatorio = False
        situacao.Tabela_Dominio = "GPNSITUACAOVINCULO"
        situacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        situacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        situacao.Visible = True
        situacao.Width = 105
        posseReq.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        posseReq.ColunaFinal = -1
        posseReq.ColunaInicial = -1
        posseReq.ColunaPai = ""
        posseReq.DataPropertyName = ""
        posseReq.HeaderText = "Posse Último Req."
        posseReq.Historico_PRCombos = ""
        posseReq.Mascara = ""
        posseReq.Mostrar_Codigo_Dominio = False
        posseReq.Name = "posseReq"
        posseReq.Nivel = 0
        posseReq.Ordenavel = True
        posseReq.ReadOnly = True
        posseReq.ReadOnly_ = True
        posseReq.Somatorio = False
        posseReq.Tabela_Dominio = ""
        posseReq.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        posseReq.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        posseReq.Visible = True
        posseReq.Width = 88
        dthInstauracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dthInstauracao.ColunaFinal = -1
        dthInstauracao.ColunaInicial = -1
        dthInstauracao.ColunaPai = ""
        dthInstauracao.DataPropertyName = "dthInstauracao"
        dthInstauracao.HeaderText = "Data Instauração"
        dthInstauracao.Historico_PRCombos = ""
        dthInstauracao.Mascara = ""
        dthInstauracao.Mostrar_Codigo_Dominio = False
        dthInstauracao.Name = "dthInstauracao"
        dthInstauracao.Nivel = 0
        dthInstauracao.Ordenavel = True
        dthInstauracao.ReadOnly = True
        dthInstauracao.ReadOnly_ = True
        dthInstauracao.Somatorio = False
        dthInstauracao.Tabela_Dominio = ""
        dthInstauracao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dthInstauracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dthInstauracao.Visible = True
        dthInstauracao.Width = 105
        dthImpedimento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dthImpedimento.ColunaFinal = -1
        dthImpedimento.ColunaInicial = -1
        dthImpedimento.ColunaPai = ""
        dthImpedimento.DataPropertyName = "dthImpedimento"
        dthImpedimento.HeaderText = "Data Impedimento"
        dthImpedimento.Historico_PRCombos = ""
        dthImpedimento.Mascara = ""
        dthImpedimento.Mostrar_Codigo_Dominio = False
        dthImpedimento.Name = "dthImpedimento"
        dthImpedimento.Nivel = 0
        dthImpedimento.Ordenavel = True
        dthImpedimento.ReadOnly = True
        dthImpedimento.ReadOnly_ = True
        dthImpedimento.Somatorio = False
        dthImpedimento.Tabela_Dominio = ""
        dthImpedimento.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dthImpedimento.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dthImpedimento.Visible = True
        dthImpedimento.Width = 108
        dthLiberacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dthLiberacao.ColunaFinal = -1
        dthLiberacao.ColunaInicial = -1
        dthLiberacao.ColunaPai = ""
        dthLiberacao.DataPropertyName = "dthLibImpedimento"
        dthLiberacao.HeaderText = "Data Liberação Imped."
        dthLiberacao.Historico_PRCombos = ""
        dthLiberacao.Mascara = ""
        dthLiberacao.Mostrar_Codigo_Dominio = False
        dthLiberacao.Name = "dthLiberacao"
        dthLiberacao.Nivel = 0
        dthLiberacao.Ordenavel = True
        dthLiberacao.ReadOnly = True
        dthLiberacao.ReadOnly_ = True
        dthLiberacao.Somatorio = False
        dthLiberacao.Tabela_Dominio = ""
        dthLiberacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dthLiberacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dthLiberacao.Visible = True
        dthLiberacao.Width = 128
        motLiberacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        motLiberacao.ColunaFinal = -1
        motLiberacao.ColunaInicial = -1
        motLiberacao.ColunaPai = ""
        motLiberacao.DataPropertyName = "motivoLibImpedimento"
        motLiberacao.HeaderText = "Motivo Liberação Imped."
        motLiberacao.Historico_PRCombos = ""
        motLiberacao.Mascara = ""
        motLiberacao.Mostrar_Codigo_Dominio = False
        motLiberacao.Name = "motLiberacao"
        motLiberacao.Nivel = 0
        motLiberacao.Ordenavel = True
        motLiberacao.ReadOnly = True
        motLiberacao.ReadOnly_ = True
        motLiberacao.Somatorio = False
        motLiberacao.Tabela_Dominio = ""
        motLiberacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        motLiberacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        motLiberacao.Visible = True
        motLiberacao.Width = 136
        ultimaAlteracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ultimaAlteracao.ColunaFinal = -1
        ultimaAlteracao.ColunaInicial = -1
        ultimaAlteracao.ColunaPai = ""
        ultimaAlteracao.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ultimaAlteracao.HeaderText = "Última Alteração"
        ultimaAlteracao.Historico_PRCombos = ""
        ultimaAlteracao.Mascara = ""
        ultimaAlteracao.Mostrar_Codigo_Dominio = False
        ultimaAlteracao.Name = "ultimaAlteracao"
        ultimaAlteracao.Nivel = 0
        ultimaAlteracao.Ordenavel = True
        ultimaAlteracao.ReadOnly = True
        ultimaAlteracao.ReadOnly_ = True
        ultimaAlteracao.Somatorio = False
        ultimaAlteracao.Tabela_Dominio = ""
        ultimaAlteracao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ultimaAlteracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ultimaAlteracao.Visible = True
        ultimaAlteracao.Width = 100
        Me.prListaProcVinculados.Colunas.AddRange(New JalsaRia.ColunaED() {procVinculado, tipo, situacao, posseReq, dthInstauracao, dthImpedimento, dthLiberacao, motLiberacao, ultimaAlteracao})
        Me.prListaProcVinculados.ContadorPlural = "itens listados"
        Me.prListaProcVinculados.ContadorSingular = "item listado"
        Me.prListaProcVinculados.Dialogo = False
        Me.prListaProcVinculados.ExecutaEventoMenuClick = True
        Me.prListaProcVinculados.GridLines = False
        Me.prListaProcVinculados.InfoStatus = ""
        Me.prListaProcVinculados.ItemEDSelecionado = Nothing
        Me.prListaProcVinculados.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaProcVinculados.LinhaColunaBaseZERO = True
        Me.prListaProcVinculados.ListaDragImage = Nothing
        Me.prListaProcVinculados.Location = New System.Drawing.Point(0, 660)
        Me.prListaProcVinculados.MultiSelect = True
        Me.prListaProcVinculados.Name = "prListaProcVinculados"
        Me.prListaProcVinculados.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaProcVinculados.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaProcVinculados.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaProcVinculados.SelecaoDesabilitada = False
        Me.prListaProcVinculados.Size = New System.Drawing.Size(619, 237)
        Me.prListaProcVinculados.TabIndex = 51
        Me.prListaProcVinculados.TemCriterios = False
        Me.prListaProcVinculados.TotalizacaoAtiva = False
        Me.prListaProcVinculados.UseWaitCursor = Nothing
        '
        'lblListaInfracoes
        '
        Me.lblListaInfracoes.AutoSize = True
        Me.lblListaInfracoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListaInfracoes.Location = New System.Drawing.Point(3, 364)
        Me.lblListaInfracoes.Name = "lblListaInfracoes"
        Me.lblListaInfracoes.Size = New System.Drawing.Size(109, 13)
        Me.lblListaInfracoes.TabIndex = 52
        Me.lblListaInfracoes.Text = "Lista de Infrações"
        '
        'lblListaProcessos
        '
        Me.lblListaProcessos.AutoSize = True
        Me.lblListaProcessos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListaProcessos.Location = New System.Drawing.Point(3, 644)
        Me.lblListaProcessos.Name = "lblListaProcessos"
        Me.lblListaProcessos.Size = New System.Drawing.Size(180, 13)
        Me.lblListaProcessos.TabIndex = 53
        Me.lblListaProcessos.Text = "Lista de Processos Vinculados"
        '
        'ucIdentificacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.lblListaProcessos)
        Me.Controls.Add(Me.lblListaInfracoes)
        Me.Controls.Add(Me.prListaProcVinculados)
        Me.Controls.Add(Me.prLstInfracoes)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucIdentificacao"
        Me.Size = New System.Drawing.Size(640, 837)
        Me.GroupBox1.ResumeLayout(False)
        Me.prLstInfracoes.ResumeLayout(False)
        Me.prLstInfracoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prLstInfracoes As JalsaRia.prLista
    Friend WithEvents prPontosBaixado As JalsaRia.prTextBox
    Friend WithEvents prPontosSuspenso As JalsaRia.prTextBox
    Friend WithEvents prPontosValidos As JalsaRia.prTextBox
    Friend WithEvents prPontosTotal As JalsaRia.prTextBox
    Friend WithEvents lblPontuacao As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prFato As JalsaRia.prTextBox
    Friend WithEvents prTipoProcessoPenalidade As JalsaRia.prTextBox
    Friend WithEvents prStatusAtual As JalsaRia.prTextBox
    Friend WithEvents prSituacao As JalsaRia.prTextBox
    Friend WithEvents prCodigo As JalsaRia.prTextBox
    Friend WithEvents prObservacao As JalsaRia.prTextBox
    Friend WithEvents prUFOrigem As JalsaRia.prTextBox
    Friend WithEvents prDataMigracao As JalsaRia.prTextBox
    Friend WithEvents prCNH As JalsaRia.prTextBox
    Friend WithEvents prNomeCondutor As JalsaRia.prTextBox
    Friend WithEvents prNumProcessoSSD As JalsaRia.prTextBox
    Friend WithEvents prListaProcVinculados As JalsaRia.prLista
    Friend WithEvents lblListaInfracoes As System.Windows.Forms.Label
    Friend WithEvents lblListaProcessos As System.Windows.Forms.Label

End Class
