<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParametro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParametro))
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prTpProcPenalidade = New JalsaRia.prTextBox
        Me.prEvento = New JalsaRia.prTextBox
        Me.prEtapa = New JalsaRia.prTextBox
        Me.PrFrame2 = New JalsaRia.prFrame
        Me.prNome = New JalsaRia.prCombo
        Me.prIndAtuCli = New JalsaRia.prTextBox
        Me.prFormato = New JalsaRia.prTextBox
        Me.prOperador = New JalsaRia.prTextBox
        Me.prUltimaAlteracao = New JalsaRia.prTextBox
        Me.prFinalVig = New JalsaRia.prTextBox
        Me.prInicioVig = New JalsaRia.prTextBox
        Me.prValor = New JalsaRia.prTextBox
        Me.prDescricao = New JalsaRia.prTextBox
        Me.PrFrame1.SuspendLayout()
        Me.PrFrame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(575, 4)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 7
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prTpProcPenalidade)
        Me.PrFrame1.Controls.Add(Me.prEvento)
        Me.PrFrame1.Controls.Add(Me.prEtapa)
        Me.PrFrame1.Location = New System.Drawing.Point(12, 6)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(557, 85)
        Me.PrFrame1.TabIndex = 124
        '
        'prTpProcPenalidade
        '
        Me.prTpProcPenalidade.AccessibleRole = Nothing
        Me.prTpProcPenalidade.AceitaAcentos = True
        Me.prTpProcPenalidade.AutoScrollMargin = Nothing
        Me.prTpProcPenalidade.AutoScrollMinSize = Nothing
        Me.prTpProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTpProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTpProcPenalidade.BackgroundImage = Nothing
        Me.prTpProcPenalidade.BackgroundImageLayout = Nothing
        Me.prTpProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpProcPenalidade.BorderStyle = Nothing
        Me.prTpProcPenalidade.CausesValidation = Nothing
        Me.prTpProcPenalidade.ComMascara = False
        Me.prTpProcPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTpProcPenalidade.LeftControl = 140
        Me.prTpProcPenalidade.Location = New System.Drawing.Point(6, 6)
        Me.prTpProcPenalidade.Mask = ""
        Me.prTpProcPenalidade.MaxLenght = 60
        Me.prTpProcPenalidade.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prTpProcPenalidade.Multiline = False
        Me.prTpProcPenalidade.Name = "prTpProcPenalidade"
        Me.prTpProcPenalidade.NoBorderReadOnly = True
        Me.prTpProcPenalidade.ReadOnly = True
        Me.prTpProcPenalidade.ReadOnly_ = True
        Me.prTpProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpProcPenalidade.Size = New System.Drawing.Size(544, 20)
        Me.prTpProcPenalidade.SomenteMaiusculas = False
        Me.prTpProcPenalidade.TabelaAceitos = ""
        Me.prTpProcPenalidade.TabelaNaoAceitos = ""
        Me.prTpProcPenalidade.TabIndex = 32
        Me.prTpProcPenalidade.TabStop = False
        Me.prTpProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTpProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTpProcPenalidade.UseWaitCursor = Nothing
        '
        'prEvento
        '
        Me.prEvento.AccessibleRole = Nothing
        Me.prEvento.AceitaAcentos = True
        Me.prEvento.AutoScrollMargin = Nothing
        Me.prEvento.AutoScrollMinSize = Nothing
        Me.prEvento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEvento.BackColor = System.Drawing.Color.Transparent
        Me.prEvento.BackgroundImage = Nothing
        Me.prEvento.BackgroundImageLayout = Nothing
        Me.prEvento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEvento.BorderStyle = Nothing
        Me.prEvento.CausesValidation = Nothing
        Me.prEvento.ComMascara = False
        Me.prEvento.LabelText = "Evento:"
        Me.prEvento.LeftControl = 60
        Me.prEvento.Location = New System.Drawing.Point(6, 58)
        Me.prEvento.Mask = ""
        Me.prEvento.MaxLenght = 60
        Me.prEvento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEvento.Multiline = False
        Me.prEvento.Name = "prEvento"
        Me.prEvento.NoBorderReadOnly = True
        Me.prEvento.ReadOnly = True
        Me.prEvento.ReadOnly_ = True
        Me.prEvento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEvento.Size = New System.Drawing.Size(544, 20)
        Me.prEvento.SomenteMaiusculas = False
        Me.prEvento.TabelaAceitos = ""
        Me.prEvento.TabelaNaoAceitos = ""
        Me.prEvento.TabIndex = 31
        Me.prEvento.TabStop = False
        Me.prEvento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEvento.UsarAceitosNaoAceitos = False
        Me.prEvento.UseWaitCursor = Nothing
        '
        'prEtapa
        '
        Me.prEtapa.AccessibleRole = Nothing
        Me.prEtapa.AceitaAcentos = True
        Me.prEtapa.AutoScrollMargin = Nothing
        Me.prEtapa.AutoScrollMinSize = Nothing
        Me.prEtapa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEtapa.BackColor = System.Drawing.Color.Transparent
        Me.prEtapa.BackgroundImage = Nothing
        Me.prEtapa.BackgroundImageLayout = Nothing
        Me.prEtapa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEtapa.BorderStyle = Nothing
        Me.prEtapa.CausesValidation = Nothing
        Me.prEtapa.ComMascara = False
        Me.prEtapa.LabelText = "Etapa:"
        Me.prEtapa.LeftControl = 60
        Me.prEtapa.Location = New System.Drawing.Point(6, 32)
        Me.prEtapa.Mask = ""
        Me.prEtapa.MaxLenght = 50
        Me.prEtapa.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEtapa.Multiline = False
        Me.prEtapa.Name = "prEtapa"
        Me.prEtapa.NoBorderReadOnly = True
        Me.prEtapa.ReadOnly = True
        Me.prEtapa.ReadOnly_ = True
        Me.prEtapa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEtapa.Size = New System.Drawing.Size(544, 20)
        Me.prEtapa.SomenteMaiusculas = False
        Me.prEtapa.TabelaAceitos = ""
        Me.prEtapa.TabelaNaoAceitos = ""
        Me.prEtapa.TabIndex = 30
        Me.prEtapa.TabStop = False
        Me.prEtapa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEtapa.UsarAceitosNaoAceitos = False
        Me.prEtapa.UseWaitCursor = Nothing
        '
        'PrFrame2
        '
        Me.PrFrame2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame2.Controls.Add(Me.prNome)
        Me.PrFrame2.Controls.Add(Me.prIndAtuCli)
        Me.PrFrame2.Controls.Add(Me.prFormato)
        Me.PrFrame2.Controls.Add(Me.prOperador)
        Me.PrFrame2.Controls.Add(Me.prUltimaAlteracao)
        Me.PrFrame2.Controls.Add(Me.prFinalVig)
        Me.PrFrame2.Controls.Add(Me.prInicioVig)
        Me.PrFrame2.Controls.Add(Me.prValor)
        Me.PrFrame2.Controls.Add(Me.prDescricao)
        Me.PrFrame2.Location = New System.Drawing.Point(12, 97)
        Me.PrFrame2.Name = "PrFrame2"
        Me.PrFrame2.Size = New System.Drawing.Size(557, 222)
        Me.PrFrame2.TabIndex = 125
        '
        'prNome
        '
        Me.prNome.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prNome.ChaveHistorico = ""
        Me.prNome.ColDelim = "|"
        Me.prNome.DisplayMember = "nome"
        Me.prNome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prNome.LabelText = "Nome:"
        Me.prNome.LeftControl = 60
        Me.prNome.Location = New System.Drawing.Point(3, 11)
        Me.prNome.MaxLength = 0
        Me.prNome.Name = "prNome"
        Me.prNome.ReadOnly = False
        Me.prNome.ReadOnly_ = False
        Me.prNome.SelectedIndex = -1
        Me.prNome.SelectedItem = Nothing
        Me.prNome.SelectionLength = 0
        Me.prNome.SelectionStart = 0
        Me.prNome.Size = New System.Drawing.Size(544, 21)
        Me.prNome.Sorted = False
        Me.prNome.TabIndex = 0
        Me.prNome.UsarHistorico = False
        Me.prNome.Value = Nothing
        Me.prNome.ValueCol = 0
        Me.prNome.ValueMember = "nroIntParametro"
        '
        'prIndAtuCli
        '
        Me.prIndAtuCli.AccessibleRole = Nothing
        Me.prIndAtuCli.AceitaAcentos = True
        Me.prIndAtuCli.AutoScrollMargin = Nothing
        Me.prIndAtuCli.AutoScrollMinSize = Nothing
        Me.prIndAtuCli.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prIndAtuCli.BackColor = System.Drawing.Color.Transparent
        Me.prIndAtuCli.BackgroundImage = Nothing
        Me.prIndAtuCli.BackgroundImageLayout = Nothing
        Me.prIndAtuCli.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prIndAtuCli.BorderStyle = Nothing
        Me.prIndAtuCli.CausesValidation = Nothing
        Me.prIndAtuCli.ComMascara = False
        Me.prIndAtuCli.LabelText = "Atualização Cliente:"
        Me.prIndAtuCli.LeftControl = 105
        Me.prIndAtuCli.Location = New System.Drawing.Point(3, 90)
        Me.prIndAtuCli.Mask = ""
        Me.prIndAtuCli.MaxLenght = 50
        Me.prIndAtuCli.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prIndAtuCli.Multiline = False
        Me.prIndAtuCli.Name = "prIndAtuCli"
        Me.prIndAtuCli.NoBorderReadOnly = True
        Me.prIndAtuCli.ReadOnly = False
        Me.prIndAtuCli.ReadOnly_ = False
        Me.prIndAtuCli.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prIndAtuCli.Size = New System.Drawing.Size(544, 20)
        Me.prIndAtuCli.SomenteMaiusculas = False
        Me.prIndAtuCli.TabelaAceitos = ""
        Me.prIndAtuCli.TabelaNaoAceitos = "'"""
        Me.prIndAtuCli.TabIndex = 3
        Me.prIndAtuCli.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prIndAtuCli.UsarAceitosNaoAceitos = True
        Me.prIndAtuCli.UseWaitCursor = Nothing
        '
        'prFormato
        '
        Me.prFormato.AccessibleRole = Nothing
        Me.prFormato.AceitaAcentos = True
        Me.prFormato.AutoScrollMargin = Nothing
        Me.prFormato.AutoScrollMinSize = Nothing
        Me.prFormato.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFormato.BackColor = System.Drawing.Color.Transparent
        Me.prFormato.BackgroundImage = Nothing
        Me.prFormato.BackgroundImageLayout = Nothing
        Me.prFormato.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFormato.BorderStyle = Nothing
        Me.prFormato.CausesValidation = Nothing
        Me.prFormato.ComMascara = False
        Me.prFormato.LabelText = "Formato:"
        Me.prFormato.LeftControl = 60
        Me.prFormato.Location = New System.Drawing.Point(3, 64)
        Me.prFormato.Mask = ""
        Me.prFormato.MaxLenght = 50
        Me.prFormato.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prFormato.Multiline = False
        Me.prFormato.Name = "prFormato"
        Me.prFormato.NoBorderReadOnly = True
        Me.prFormato.ReadOnly = False
        Me.prFormato.ReadOnly_ = False
        Me.prFormato.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFormato.Size = New System.Drawing.Size(544, 20)
        Me.prFormato.SomenteMaiusculas = False
        Me.prFormato.TabelaAceitos = ""
        Me.prFormato.TabelaNaoAceitos = "'"""
        Me.prFormato.TabIndex = 2
        Me.prFormato.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prFormato.UsarAceitosNaoAceitos = True
        Me.prFormato.UseWaitCursor = Nothing
        '
        'prOperador
        '
        Me.prOperador.AccessibleRole = Nothing
        Me.prOperador.AceitaAcentos = False
        Me.prOperador.AutoScrollMargin = Nothing
        Me.prOperador.AutoScrollMinSize = Nothing
        Me.prOperador.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOperador.BackColor = System.Drawing.Color.Transparent
        Me.prOperador.BackgroundImage = Nothing
        Me.prOperador.BackgroundImageLayout = Nothing
        Me.prOperador.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOperador.BorderStyle = Nothing
        Me.prOperador.CausesValidation = Nothing
        Me.prOperador.ComMascara = False
        Me.prOperador.Enabled = False
        Me.prOperador.LabelText = "Operador: "
        Me.prOperador.LeftControl = 100
        Me.prOperador.Location = New System.Drawing.Point(3, 194)
        Me.prOperador.Mask = ""
        Me.prOperador.MaxLenght = 0
        Me.prOperador.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prOperador.Multiline = False
        Me.prOperador.Name = "prOperador"
        Me.prOperador.NoBorderReadOnly = False
        Me.prOperador.ReadOnly = False
        Me.prOperador.ReadOnly_ = False
        Me.prOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOperador.Size = New System.Drawing.Size(283, 20)
        Me.prOperador.SomenteMaiusculas = False
        Me.prOperador.TabelaAceitos = ""
        Me.prOperador.TabelaNaoAceitos = ""
        Me.prOperador.TabIndex = 9
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOperador.UsarAceitosNaoAceitos = False
        Me.prOperador.UseWaitCursor = Nothing
        '
        'prUltimaAlteracao
        '
        Me.prUltimaAlteracao.AccessibleRole = Nothing
        Me.prUltimaAlteracao.AceitaAcentos = False
        Me.prUltimaAlteracao.AutoScrollMargin = Nothing
        Me.prUltimaAlteracao.AutoScrollMinSize = Nothing
        Me.prUltimaAlteracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prUltimaAlteracao.BackColor = System.Drawing.Color.Transparent
        Me.prUltimaAlteracao.BackgroundImage = Nothing
        Me.prUltimaAlteracao.BackgroundImageLayout = Nothing
        Me.prUltimaAlteracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prUltimaAlteracao.BorderStyle = Nothing
        Me.prUltimaAlteracao.CausesValidation = Nothing
        Me.prUltimaAlteracao.ComMascara = False
        Me.prUltimaAlteracao.Enabled = False
        Me.prUltimaAlteracao.LabelText = "Última alteração: "
        Me.prUltimaAlteracao.LeftControl = 100
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(3, 168)
        Me.prUltimaAlteracao.Mask = ""
        Me.prUltimaAlteracao.MaxLenght = 0
        Me.prUltimaAlteracao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prUltimaAlteracao.Multiline = False
        Me.prUltimaAlteracao.Name = "prUltimaAlteracao"
        Me.prUltimaAlteracao.NoBorderReadOnly = False
        Me.prUltimaAlteracao.ReadOnly = False
        Me.prUltimaAlteracao.ReadOnly_ = False
        Me.prUltimaAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUltimaAlteracao.Size = New System.Drawing.Size(283, 20)
        Me.prUltimaAlteracao.SomenteMaiusculas = False
        Me.prUltimaAlteracao.TabelaAceitos = ""
        Me.prUltimaAlteracao.TabelaNaoAceitos = ""
        Me.prUltimaAlteracao.TabIndex = 8
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        '
        'prFinalVig
        '
        Me.prFinalVig.AccessibleRole = Nothing
        Me.prFinalVig.AceitaAcentos = True
        Me.prFinalVig.AutoScrollMargin = Nothing
        Me.prFinalVig.AutoScrollMinSize = Nothing
        Me.prFinalVig.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFinalVig.BackColor = System.Drawing.Color.Transparent
        Me.prFinalVig.BackgroundImage = Nothing
        Me.prFinalVig.BackgroundImageLayout = Nothing
        Me.prFinalVig.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFinalVig.BorderStyle = Nothing
        Me.prFinalVig.CausesValidation = Nothing
        Me.prFinalVig.ComMascara = True
        Me.prFinalVig.LabelText = "Final Vigência:"
        Me.prFinalVig.LeftControl = 90
        Me.prFinalVig.Location = New System.Drawing.Point(196, 142)
        Me.prFinalVig.Mask = "00/00/0000"
        Me.prFinalVig.MaxLenght = 10
        Me.prFinalVig.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prFinalVig.Multiline = False
        Me.prFinalVig.Name = "prFinalVig"
        Me.prFinalVig.NoBorderReadOnly = True
        Me.prFinalVig.ReadOnly = False
        Me.prFinalVig.ReadOnly_ = False
        Me.prFinalVig.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFinalVig.Size = New System.Drawing.Size(173, 20)
        Me.prFinalVig.SomenteMaiusculas = False
        Me.prFinalVig.TabelaAceitos = ""
        Me.prFinalVig.TabelaNaoAceitos = ""
        Me.prFinalVig.TabIndex = 6
        Me.prFinalVig.Text = " "
        Me.prFinalVig.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prFinalVig.UsarAceitosNaoAceitos = False
        Me.prFinalVig.UseWaitCursor = Nothing
        '
        'prInicioVig
        '
        Me.prInicioVig.AccessibleRole = Nothing
        Me.prInicioVig.AceitaAcentos = True
        Me.prInicioVig.AutoScrollMargin = Nothing
        Me.prInicioVig.AutoScrollMinSize = Nothing
        Me.prInicioVig.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInicioVig.BackColor = System.Drawing.Color.Transparent
        Me.prInicioVig.BackgroundImage = Nothing
        Me.prInicioVig.BackgroundImageLayout = Nothing
        Me.prInicioVig.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInicioVig.BorderStyle = Nothing
        Me.prInicioVig.CausesValidation = Nothing
        Me.prInicioVig.ComMascara = True
        Me.prInicioVig.LabelText = "Início Vigência:"
        Me.prInicioVig.LeftControl = 90
        Me.prInicioVig.Location = New System.Drawing.Point(6, 142)
        Me.prInicioVig.Mask = "00/00/0000"
        Me.prInicioVig.MaxLenght = 10
        Me.prInicioVig.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prInicioVig.Multiline = False
        Me.prInicioVig.Name = "prInicioVig"
        Me.prInicioVig.NoBorderReadOnly = True
        Me.prInicioVig.ReadOnly = False
        Me.prInicioVig.ReadOnly_ = False
        Me.prInicioVig.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInicioVig.Size = New System.Drawing.Size(173, 20)
        Me.prInicioVig.SomenteMaiusculas = False
        Me.prInicioVig.TabelaAceitos = ""
        Me.prInicioVig.TabelaNaoAceitos = ""
        Me.prInicioVig.TabIndex = 5
        Me.prInicioVig.Text = " "
        Me.prInicioVig.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prInicioVig.UsarAceitosNaoAceitos = False
        Me.prInicioVig.UseWaitCursor = Nothing
        '
        'prValor
        '
        Me.prValor.AccessibleRole = Nothing
        Me.prValor.AceitaAcentos = True
        Me.prValor.AutoScrollMargin = Nothing
        Me.prValor.AutoScrollMinSize = Nothing
        Me.prValor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prValor.BackColor = System.Drawing.Color.Transparent
        Me.prValor.BackgroundImage = Nothing
        Me.prValor.BackgroundImageLayout = Nothing
        Me.prValor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValor.BorderStyle = Nothing
        Me.prValor.CausesValidation = Nothing
        Me.prValor.ComMascara = False
        Me.prValor.LabelText = "Valor:"
        Me.prValor.LeftControl = 60
        Me.prValor.Location = New System.Drawing.Point(3, 116)
        Me.prValor.Mask = ""
        Me.prValor.MaxLenght = 50
        Me.prValor.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prValor.Multiline = False
        Me.prValor.Name = "prValor"
        Me.prValor.NoBorderReadOnly = True
        Me.prValor.ReadOnly = False
        Me.prValor.ReadOnly_ = False
        Me.prValor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prValor.Size = New System.Drawing.Size(544, 20)
        Me.prValor.SomenteMaiusculas = False
        Me.prValor.TabelaAceitos = ""
        Me.prValor.TabelaNaoAceitos = "'"""
        Me.prValor.TabIndex = 4
        Me.prValor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prValor.UsarAceitosNaoAceitos = True
        Me.prValor.UseWaitCursor = Nothing
        '
        'prDescricao
        '
        Me.prDescricao.AccessibleRole = Nothing
        Me.prDescricao.AceitaAcentos = True
        Me.prDescricao.AutoScrollMargin = Nothing
        Me.prDescricao.AutoScrollMinSize = Nothing
        Me.prDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDescricao.BackColor = System.Drawing.Color.Transparent
        Me.prDescricao.BackgroundImage = Nothing
        Me.prDescricao.BackgroundImageLayout = Nothing
        Me.prDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDescricao.BorderStyle = Nothing
        Me.prDescricao.CausesValidation = Nothing
        Me.prDescricao.ComMascara = False
        Me.prDescricao.LabelText = "Descrição:"
        Me.prDescricao.LeftControl = 60
        Me.prDescricao.Location = New System.Drawing.Point(3, 38)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = 50
        Me.prDescricao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDescricao.Multiline = False
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = True
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDescricao.Size = New System.Drawing.Size(544, 20)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = "'"""
        Me.prDescricao.TabIndex = 1
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = True
        Me.prDescricao.UseWaitCursor = Nothing
        '
        'frmParametro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 329)
        Me.Controls.Add(Me.PrFrame2)
        Me.Controls.Add(Me.PrFrame1)
        Me.Controls.Add(Me.prOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParametro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo Parâmetro"
        Me.PrFrame1.ResumeLayout(False)
        Me.PrFrame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prTpProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents prEvento As JalsaRia.prTextBox
    Friend WithEvents prEtapa As JalsaRia.prTextBox
    Friend WithEvents PrFrame2 As JalsaRia.prFrame
    Friend WithEvents prFinalVig As JalsaRia.prTextBox
    Friend WithEvents prInicioVig As JalsaRia.prTextBox
    Friend WithEvents prValor As JalsaRia.prTextBox
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prIndAtuCli As JalsaRia.prTextBox
    Friend WithEvents prFormato As JalsaRia.prTextBox
    Friend WithEvents prNome As JalsaRia.prCombo

End Class
