<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInstauracao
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
        Me.prDataLimDefesa = New JalsaRia.prTextBox()
        Me.prDataNotificacao = New JalsaRia.prTextBox()
        Me.prFormaNotificacao = New JalsaRia.prTextBox()
        Me.prCodEdital = New JalsaRia.prTextBox()
        Me.prDthGeracao = New JalsaRia.prTextBox()
        Me.prQtdNotif = New JalsaRia.prTextBox()
        Me.prLocalPublicacao = New JalsaRia.prTextBox()
        Me.prDthConfirmacao = New JalsaRia.prTextBox()
        Me.prDthPublicacao = New JalsaRia.prTextBox()
        Me.prDthCancelamento = New JalsaRia.prTextBox()
        Me.prMotivo = New JalsaRia.prTextBox()
        Me.prNroProtocGPD = New JalsaRia.prTextBox()
        Me.prObs = New JalsaRia.prTextBox()
        Me.SuspendLayout()
        '
        'prDataLimDefesa
        '
        Me.prDataLimDefesa.AccessibleRole = Nothing
        Me.prDataLimDefesa.AceitaAcentos = False
        Me.prDataLimDefesa.AutoCompleteMask = False
        Me.prDataLimDefesa.AutoScrollMargin = Nothing
        Me.prDataLimDefesa.AutoScrollMinSize = Nothing
        Me.prDataLimDefesa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataLimDefesa.BackColor = System.Drawing.Color.Transparent
        Me.prDataLimDefesa.BackgroundImage = Nothing
        Me.prDataLimDefesa.BackgroundImageLayout = Nothing
        Me.prDataLimDefesa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLimDefesa.BorderStyle = Nothing
        Me.prDataLimDefesa.CausesValidation = Nothing
        Me.prDataLimDefesa.ComMascara = True
        Me.prDataLimDefesa.LabelText = "Data Limite Defesa: "
        Me.prDataLimDefesa.LeftControl = 135
        Me.prDataLimDefesa.LimpaQuandoZero = True
        Me.prDataLimDefesa.Location = New System.Drawing.Point(14, 69)
        Me.prDataLimDefesa.Mask = "##/##/####"
        Me.prDataLimDefesa.MaxLenght = 0
        Me.prDataLimDefesa.MaxLength = 0
        Me.prDataLimDefesa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataLimDefesa.Multiline = False
        Me.prDataLimDefesa.Name = "prDataLimDefesa"
        Me.prDataLimDefesa.NoBorderReadOnly = True
        Me.prDataLimDefesa.ReadOnly = True
        Me.prDataLimDefesa.ReadOnly_ = True
        Me.prDataLimDefesa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataLimDefesa.SelectedText = ""
        Me.prDataLimDefesa.SelectionLength = 0
        Me.prDataLimDefesa.SelectionStart = 0
        Me.prDataLimDefesa.Size = New System.Drawing.Size(283, 20)
        Me.prDataLimDefesa.SomenteMaiusculas = False
        Me.prDataLimDefesa.TabelaAceitos = ""
        Me.prDataLimDefesa.TabelaNaoAceitos = ""
        Me.prDataLimDefesa.TabIndex = 2
        Me.prDataLimDefesa.TextValor = 0.0R
        Me.prDataLimDefesa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataLimDefesa.UsarAceitosNaoAceitos = False
        Me.prDataLimDefesa.UseWaitCursor = Nothing
        Me.prDataLimDefesa.VlrMaxDecimais = CType(0, Short)
        Me.prDataLimDefesa.VlrMaxTamanho = CType(0, Short)
        '
        'prDataNotificacao
        '
        Me.prDataNotificacao.AccessibleRole = Nothing
        Me.prDataNotificacao.AceitaAcentos = False
        Me.prDataNotificacao.AutoCompleteMask = False
        Me.prDataNotificacao.AutoScrollMargin = Nothing
        Me.prDataNotificacao.AutoScrollMinSize = Nothing
        Me.prDataNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.prDataNotificacao.BackgroundImage = Nothing
        Me.prDataNotificacao.BackgroundImageLayout = Nothing
        Me.prDataNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataNotificacao.BorderStyle = Nothing
        Me.prDataNotificacao.CausesValidation = Nothing
        Me.prDataNotificacao.ComMascara = True
        Me.prDataNotificacao.LabelText = "Data Notificação: "
        Me.prDataNotificacao.LeftControl = 135
        Me.prDataNotificacao.LimpaQuandoZero = True
        Me.prDataNotificacao.Location = New System.Drawing.Point(14, 17)
        Me.prDataNotificacao.Mask = "##/##/####"
        Me.prDataNotificacao.MaxLenght = 0
        Me.prDataNotificacao.MaxLength = 0
        Me.prDataNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataNotificacao.Multiline = False
        Me.prDataNotificacao.Name = "prDataNotificacao"
        Me.prDataNotificacao.NoBorderReadOnly = True
        Me.prDataNotificacao.ReadOnly = True
        Me.prDataNotificacao.ReadOnly_ = True
        Me.prDataNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataNotificacao.SelectedText = ""
        Me.prDataNotificacao.SelectionLength = 0
        Me.prDataNotificacao.SelectionStart = 0
        Me.prDataNotificacao.Size = New System.Drawing.Size(283, 20)
        Me.prDataNotificacao.SomenteMaiusculas = False
        Me.prDataNotificacao.TabelaAceitos = ""
        Me.prDataNotificacao.TabelaNaoAceitos = ""
        Me.prDataNotificacao.TabIndex = 0
        Me.prDataNotificacao.TextValor = 0.0R
        Me.prDataNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataNotificacao.UsarAceitosNaoAceitos = False
        Me.prDataNotificacao.UseWaitCursor = Nothing
        Me.prDataNotificacao.VlrMaxDecimais = CType(0, Short)
        Me.prDataNotificacao.VlrMaxTamanho = CType(0, Short)
        '
        'prFormaNotificacao
        '
        Me.prFormaNotificacao.AccessibleRole = Nothing
        Me.prFormaNotificacao.AceitaAcentos = False
        Me.prFormaNotificacao.AutoCompleteMask = False
        Me.prFormaNotificacao.AutoScrollMargin = Nothing
        Me.prFormaNotificacao.AutoScrollMinSize = Nothing
        Me.prFormaNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFormaNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.prFormaNotificacao.BackgroundImage = Nothing
        Me.prFormaNotificacao.BackgroundImageLayout = Nothing
        Me.prFormaNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFormaNotificacao.BorderStyle = Nothing
        Me.prFormaNotificacao.CausesValidation = Nothing
        Me.prFormaNotificacao.ComMascara = False
        Me.prFormaNotificacao.LabelText = "Forma Notificação: "
        Me.prFormaNotificacao.LeftControl = 135
        Me.prFormaNotificacao.LimpaQuandoZero = True
        Me.prFormaNotificacao.Location = New System.Drawing.Point(14, 43)
        Me.prFormaNotificacao.Mask = ""
        Me.prFormaNotificacao.MaxLenght = 0
        Me.prFormaNotificacao.MaxLength = 0
        Me.prFormaNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFormaNotificacao.Multiline = False
        Me.prFormaNotificacao.Name = "prFormaNotificacao"
        Me.prFormaNotificacao.NoBorderReadOnly = True
        Me.prFormaNotificacao.ReadOnly = True
        Me.prFormaNotificacao.ReadOnly_ = True
        Me.prFormaNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFormaNotificacao.SelectedText = ""
        Me.prFormaNotificacao.SelectionLength = 0
        Me.prFormaNotificacao.SelectionStart = 0
        Me.prFormaNotificacao.Size = New System.Drawing.Size(283, 20)
        Me.prFormaNotificacao.SomenteMaiusculas = False
        Me.prFormaNotificacao.TabelaAceitos = ""
        Me.prFormaNotificacao.TabelaNaoAceitos = ""
        Me.prFormaNotificacao.TabIndex = 1
        Me.prFormaNotificacao.TextValor = 0.0R
        Me.prFormaNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prFormaNotificacao.UsarAceitosNaoAceitos = False
        Me.prFormaNotificacao.UseWaitCursor = Nothing
        Me.prFormaNotificacao.VlrMaxDecimais = CType(0, Short)
        Me.prFormaNotificacao.VlrMaxTamanho = CType(0, Short)
        '
        'prCodEdital
        '
        Me.prCodEdital.AccessibleRole = Nothing
        Me.prCodEdital.AceitaAcentos = False
        Me.prCodEdital.AutoCompleteMask = False
        Me.prCodEdital.AutoScrollMargin = Nothing
        Me.prCodEdital.AutoScrollMinSize = Nothing
        Me.prCodEdital.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodEdital.BackColor = System.Drawing.Color.Transparent
        Me.prCodEdital.BackgroundImage = Nothing
        Me.prCodEdital.BackgroundImageLayout = Nothing
        Me.prCodEdital.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodEdital.BorderStyle = Nothing
        Me.prCodEdital.CausesValidation = Nothing
        Me.prCodEdital.ComMascara = False
        Me.prCodEdital.LabelText = "Nº Edital: "
        Me.prCodEdital.LeftControl = 135
        Me.prCodEdital.LimpaQuandoZero = True
        Me.prCodEdital.Location = New System.Drawing.Point(14, 95)
        Me.prCodEdital.Mask = ""
        Me.prCodEdital.MaxLenght = 0
        Me.prCodEdital.MaxLength = 0
        Me.prCodEdital.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodEdital.Multiline = False
        Me.prCodEdital.Name = "prCodEdital"
        Me.prCodEdital.NoBorderReadOnly = True
        Me.prCodEdital.ReadOnly = True
        Me.prCodEdital.ReadOnly_ = True
        Me.prCodEdital.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodEdital.SelectedText = ""
        Me.prCodEdital.SelectionLength = 0
        Me.prCodEdital.SelectionStart = 0
        Me.prCodEdital.Size = New System.Drawing.Size(283, 20)
        Me.prCodEdital.SomenteMaiusculas = False
        Me.prCodEdital.TabelaAceitos = ""
        Me.prCodEdital.TabelaNaoAceitos = ""
        Me.prCodEdital.TabIndex = 3
        Me.prCodEdital.TextValor = 0.0R
        Me.prCodEdital.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCodEdital.UsarAceitosNaoAceitos = False
        Me.prCodEdital.UseWaitCursor = Nothing
        Me.prCodEdital.VlrMaxDecimais = CType(0, Short)
        Me.prCodEdital.VlrMaxTamanho = CType(0, Short)
        '
        'prDthGeracao
        '
        Me.prDthGeracao.AccessibleRole = Nothing
        Me.prDthGeracao.AceitaAcentos = False
        Me.prDthGeracao.AutoCompleteMask = False
        Me.prDthGeracao.AutoScrollMargin = Nothing
        Me.prDthGeracao.AutoScrollMinSize = Nothing
        Me.prDthGeracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthGeracao.BackColor = System.Drawing.Color.Transparent
        Me.prDthGeracao.BackgroundImage = Nothing
        Me.prDthGeracao.BackgroundImageLayout = Nothing
        Me.prDthGeracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthGeracao.BorderStyle = Nothing
        Me.prDthGeracao.CausesValidation = Nothing
        Me.prDthGeracao.ComMascara = True
        Me.prDthGeracao.LabelText = "Data Geração: "
        Me.prDthGeracao.LeftControl = 135
        Me.prDthGeracao.LimpaQuandoZero = True
        Me.prDthGeracao.Location = New System.Drawing.Point(14, 121)
        Me.prDthGeracao.Mask = "##/##/#### ##:##:##"
        Me.prDthGeracao.MaxLenght = 0
        Me.prDthGeracao.MaxLength = 0
        Me.prDthGeracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthGeracao.Multiline = False
        Me.prDthGeracao.Name = "prDthGeracao"
        Me.prDthGeracao.NoBorderReadOnly = True
        Me.prDthGeracao.ReadOnly = True
        Me.prDthGeracao.ReadOnly_ = True
        Me.prDthGeracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthGeracao.SelectedText = ""
        Me.prDthGeracao.SelectionLength = 0
        Me.prDthGeracao.SelectionStart = 0
        Me.prDthGeracao.Size = New System.Drawing.Size(283, 20)
        Me.prDthGeracao.SomenteMaiusculas = False
        Me.prDthGeracao.TabelaAceitos = ""
        Me.prDthGeracao.TabelaNaoAceitos = ""
        Me.prDthGeracao.TabIndex = 4
        Me.prDthGeracao.TextValor = 0.0R
        Me.prDthGeracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthGeracao.UsarAceitosNaoAceitos = False
        Me.prDthGeracao.UseWaitCursor = Nothing
        Me.prDthGeracao.VlrMaxDecimais = CType(0, Short)
        Me.prDthGeracao.VlrMaxTamanho = CType(0, Short)
        '
        'prQtdNotif
        '
        Me.prQtdNotif.AccessibleRole = Nothing
        Me.prQtdNotif.AceitaAcentos = False
        Me.prQtdNotif.AutoCompleteMask = False
        Me.prQtdNotif.AutoScrollMargin = Nothing
        Me.prQtdNotif.AutoScrollMinSize = Nothing
        Me.prQtdNotif.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prQtdNotif.BackColor = System.Drawing.Color.Transparent
        Me.prQtdNotif.BackgroundImage = Nothing
        Me.prQtdNotif.BackgroundImageLayout = Nothing
        Me.prQtdNotif.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdNotif.BorderStyle = Nothing
        Me.prQtdNotif.CausesValidation = Nothing
        Me.prQtdNotif.ComMascara = False
        Me.prQtdNotif.LabelText = "Quantidade Notificações: "
        Me.prQtdNotif.LeftControl = 135
        Me.prQtdNotif.LimpaQuandoZero = True
        Me.prQtdNotif.Location = New System.Drawing.Point(14, 225)
        Me.prQtdNotif.Mask = ""
        Me.prQtdNotif.MaxLenght = 0
        Me.prQtdNotif.MaxLength = 0
        Me.prQtdNotif.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prQtdNotif.Multiline = False
        Me.prQtdNotif.Name = "prQtdNotif"
        Me.prQtdNotif.NoBorderReadOnly = True
        Me.prQtdNotif.ReadOnly = True
        Me.prQtdNotif.ReadOnly_ = True
        Me.prQtdNotif.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdNotif.SelectedText = ""
        Me.prQtdNotif.SelectionLength = 0
        Me.prQtdNotif.SelectionStart = 0
        Me.prQtdNotif.Size = New System.Drawing.Size(507, 20)
        Me.prQtdNotif.SomenteMaiusculas = False
        Me.prQtdNotif.TabelaAceitos = ""
        Me.prQtdNotif.TabelaNaoAceitos = ""
        Me.prQtdNotif.TabIndex = 8
        Me.prQtdNotif.TextValor = 0.0R
        Me.prQtdNotif.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prQtdNotif.UsarAceitosNaoAceitos = False
        Me.prQtdNotif.UseWaitCursor = Nothing
        Me.prQtdNotif.VlrMaxDecimais = CType(0, Short)
        Me.prQtdNotif.VlrMaxTamanho = CType(0, Short)
        '
        'prLocalPublicacao
        '
        Me.prLocalPublicacao.AccessibleRole = Nothing
        Me.prLocalPublicacao.AceitaAcentos = False
        Me.prLocalPublicacao.AutoCompleteMask = False
        Me.prLocalPublicacao.AutoScrollMargin = Nothing
        Me.prLocalPublicacao.AutoScrollMinSize = Nothing
        Me.prLocalPublicacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLocalPublicacao.BackColor = System.Drawing.Color.Transparent
        Me.prLocalPublicacao.BackgroundImage = Nothing
        Me.prLocalPublicacao.BackgroundImageLayout = Nothing
        Me.prLocalPublicacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocalPublicacao.BorderStyle = Nothing
        Me.prLocalPublicacao.CausesValidation = Nothing
        Me.prLocalPublicacao.ComMascara = False
        Me.prLocalPublicacao.LabelText = "Local da Publicação: "
        Me.prLocalPublicacao.LeftControl = 135
        Me.prLocalPublicacao.LimpaQuandoZero = True
        Me.prLocalPublicacao.Location = New System.Drawing.Point(14, 251)
        Me.prLocalPublicacao.Mask = ""
        Me.prLocalPublicacao.MaxLenght = 0
        Me.prLocalPublicacao.MaxLength = 0
        Me.prLocalPublicacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocalPublicacao.Multiline = False
        Me.prLocalPublicacao.Name = "prLocalPublicacao"
        Me.prLocalPublicacao.NoBorderReadOnly = True
        Me.prLocalPublicacao.ReadOnly = True
        Me.prLocalPublicacao.ReadOnly_ = True
        Me.prLocalPublicacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocalPublicacao.SelectedText = ""
        Me.prLocalPublicacao.SelectionLength = 0
        Me.prLocalPublicacao.SelectionStart = 0
        Me.prLocalPublicacao.Size = New System.Drawing.Size(507, 20)
        Me.prLocalPublicacao.SomenteMaiusculas = False
        Me.prLocalPublicacao.TabelaAceitos = ""
        Me.prLocalPublicacao.TabelaNaoAceitos = ""
        Me.prLocalPublicacao.TabIndex = 9
        Me.prLocalPublicacao.TextValor = 0.0R
        Me.prLocalPublicacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prLocalPublicacao.UsarAceitosNaoAceitos = False
        Me.prLocalPublicacao.UseWaitCursor = Nothing
        Me.prLocalPublicacao.VlrMaxDecimais = CType(0, Short)
        Me.prLocalPublicacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDthConfirmacao
        '
        Me.prDthConfirmacao.AccessibleRole = Nothing
        Me.prDthConfirmacao.AceitaAcentos = False
        Me.prDthConfirmacao.AutoCompleteMask = False
        Me.prDthConfirmacao.AutoScrollMargin = Nothing
        Me.prDthConfirmacao.AutoScrollMinSize = Nothing
        Me.prDthConfirmacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthConfirmacao.BackColor = System.Drawing.Color.Transparent
        Me.prDthConfirmacao.BackgroundImage = Nothing
        Me.prDthConfirmacao.BackgroundImageLayout = Nothing
        Me.prDthConfirmacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthConfirmacao.BorderStyle = Nothing
        Me.prDthConfirmacao.CausesValidation = Nothing
        Me.prDthConfirmacao.ComMascara = True
        Me.prDthConfirmacao.LabelText = "Data Confirmação: "
        Me.prDthConfirmacao.LeftControl = 135
        Me.prDthConfirmacao.LimpaQuandoZero = True
        Me.prDthConfirmacao.Location = New System.Drawing.Point(14, 147)
        Me.prDthConfirmacao.Mask = "##/##/#### ##:##:##"
        Me.prDthConfirmacao.MaxLenght = 0
        Me.prDthConfirmacao.MaxLength = 0
        Me.prDthConfirmacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthConfirmacao.Multiline = False
        Me.prDthConfirmacao.Name = "prDthConfirmacao"
        Me.prDthConfirmacao.NoBorderReadOnly = True
        Me.prDthConfirmacao.ReadOnly = True
        Me.prDthConfirmacao.ReadOnly_ = True
        Me.prDthConfirmacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthConfirmacao.SelectedText = ""
        Me.prDthConfirmacao.SelectionLength = 0
        Me.prDthConfirmacao.SelectionStart = 0
        Me.prDthConfirmacao.Size = New System.Drawing.Size(283, 20)
        Me.prDthConfirmacao.SomenteMaiusculas = False
        Me.prDthConfirmacao.TabelaAceitos = ""
        Me.prDthConfirmacao.TabelaNaoAceitos = ""
        Me.prDthConfirmacao.TabIndex = 5
        Me.prDthConfirmacao.TextValor = 0.0R
        Me.prDthConfirmacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthConfirmacao.UsarAceitosNaoAceitos = False
        Me.prDthConfirmacao.UseWaitCursor = Nothing
        Me.prDthConfirmacao.VlrMaxDecimais = CType(0, Short)
        Me.prDthConfirmacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDthPublicacao
        '
        Me.prDthPublicacao.AccessibleRole = Nothing
        Me.prDthPublicacao.AceitaAcentos = False
        Me.prDthPublicacao.AutoCompleteMask = False
        Me.prDthPublicacao.AutoScrollMargin = Nothing
        Me.prDthPublicacao.AutoScrollMinSize = Nothing
        Me.prDthPublicacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthPublicacao.BackColor = System.Drawing.Color.Transparent
        Me.prDthPublicacao.BackgroundImage = Nothing
        Me.prDthPublicacao.BackgroundImageLayout = Nothing
        Me.prDthPublicacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthPublicacao.BorderStyle = Nothing
        Me.prDthPublicacao.CausesValidation = Nothing
        Me.prDthPublicacao.ComMascara = True
        Me.prDthPublicacao.LabelText = "Data Publicação: "
        Me.prDthPublicacao.LeftControl = 135
        Me.prDthPublicacao.LimpaQuandoZero = True
        Me.prDthPublicacao.Location = New System.Drawing.Point(14, 173)
        Me.prDthPublicacao.Mask = "##/##/#### ##:##:##"
        Me.prDthPublicacao.MaxLenght = 0
        Me.prDthPublicacao.MaxLength = 0
        Me.prDthPublicacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthPublicacao.Multiline = False
        Me.prDthPublicacao.Name = "prDthPublicacao"
        Me.prDthPublicacao.NoBorderReadOnly = True
        Me.prDthPublicacao.ReadOnly = True
        Me.prDthPublicacao.ReadOnly_ = True
        Me.prDthPublicacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthPublicacao.SelectedText = ""
        Me.prDthPublicacao.SelectionLength = 0
        Me.prDthPublicacao.SelectionStart = 0
        Me.prDthPublicacao.Size = New System.Drawing.Size(283, 20)
        Me.prDthPublicacao.SomenteMaiusculas = False
        Me.prDthPublicacao.TabelaAceitos = ""
        Me.prDthPublicacao.TabelaNaoAceitos = ""
        Me.prDthPublicacao.TabIndex = 6
        Me.prDthPublicacao.TextValor = 0.0R
        Me.prDthPublicacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthPublicacao.UsarAceitosNaoAceitos = False
        Me.prDthPublicacao.UseWaitCursor = Nothing
        Me.prDthPublicacao.VlrMaxDecimais = CType(0, Short)
        Me.prDthPublicacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDthCancelamento
        '
        Me.prDthCancelamento.AccessibleRole = Nothing
        Me.prDthCancelamento.AceitaAcentos = False
        Me.prDthCancelamento.AutoCompleteMask = False
        Me.prDthCancelamento.AutoScrollMargin = Nothing
        Me.prDthCancelamento.AutoScrollMinSize = Nothing
        Me.prDthCancelamento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthCancelamento.BackColor = System.Drawing.Color.Transparent
        Me.prDthCancelamento.BackgroundImage = Nothing
        Me.prDthCancelamento.BackgroundImageLayout = Nothing
        Me.prDthCancelamento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthCancelamento.BorderStyle = Nothing
        Me.prDthCancelamento.CausesValidation = Nothing
        Me.prDthCancelamento.ComMascara = True
        Me.prDthCancelamento.LabelText = "Data Cancelamento: "
        Me.prDthCancelamento.LeftControl = 135
        Me.prDthCancelamento.LimpaQuandoZero = True
        Me.prDthCancelamento.Location = New System.Drawing.Point(14, 199)
        Me.prDthCancelamento.Mask = "##/##/#### ##:##:##"
        Me.prDthCancelamento.MaxLenght = 0
        Me.prDthCancelamento.MaxLength = 0
        Me.prDthCancelamento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthCancelamento.Multiline = False
        Me.prDthCancelamento.Name = "prDthCancelamento"
        Me.prDthCancelamento.NoBorderReadOnly = True
        Me.prDthCancelamento.ReadOnly = True
        Me.prDthCancelamento.ReadOnly_ = True
        Me.prDthCancelamento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthCancelamento.SelectedText = ""
        Me.prDthCancelamento.SelectionLength = 0
        Me.prDthCancelamento.SelectionStart = 0
        Me.prDthCancelamento.Size = New System.Drawing.Size(283, 20)
        Me.prDthCancelamento.SomenteMaiusculas = False
        Me.prDthCancelamento.TabelaAceitos = ""
        Me.prDthCancelamento.TabelaNaoAceitos = ""
        Me.prDthCancelamento.TabIndex = 7
        Me.prDthCancelamento.TextValor = 0.0R
        Me.prDthCancelamento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthCancelamento.UsarAceitosNaoAceitos = False
        Me.prDthCancelamento.UseWaitCursor = Nothing
        Me.prDthCancelamento.VlrMaxDecimais = CType(0, Short)
        Me.prDthCancelamento.VlrMaxTamanho = CType(0, Short)
        '
        'prMotivo
        '
        Me.prMotivo.AccessibleRole = Nothing
        Me.prMotivo.AceitaAcentos = False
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
        Me.prMotivo.LeftControl = 135
        Me.prMotivo.LimpaQuandoZero = True
        Me.prMotivo.Location = New System.Drawing.Point(14, 303)
        Me.prMotivo.Mask = ""
        Me.prMotivo.MaxLenght = 0
        Me.prMotivo.MaxLength = 0
        Me.prMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMotivo.Multiline = False
        Me.prMotivo.Name = "prMotivo"
        Me.prMotivo.NoBorderReadOnly = True
        Me.prMotivo.ReadOnly = True
        Me.prMotivo.ReadOnly_ = True
        Me.prMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMotivo.SelectedText = ""
        Me.prMotivo.SelectionLength = 0
        Me.prMotivo.SelectionStart = 0
        Me.prMotivo.Size = New System.Drawing.Size(507, 20)
        Me.prMotivo.SomenteMaiusculas = False
        Me.prMotivo.TabelaAceitos = ""
        Me.prMotivo.TabelaNaoAceitos = ""
        Me.prMotivo.TabIndex = 10
        Me.prMotivo.TextValor = 0.0R
        Me.prMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivo.UsarAceitosNaoAceitos = False
        Me.prMotivo.UseWaitCursor = Nothing
        Me.prMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'prNroProtocGPD
        '
        Me.prNroProtocGPD.AccessibleRole = Nothing
        Me.prNroProtocGPD.AceitaAcentos = True
        Me.prNroProtocGPD.AutoCompleteMask = False
        Me.prNroProtocGPD.AutoScrollMargin = Nothing
        Me.prNroProtocGPD.AutoScrollMinSize = Nothing
        Me.prNroProtocGPD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroProtocGPD.BackColor = System.Drawing.Color.Transparent
        Me.prNroProtocGPD.BackgroundImage = Nothing
        Me.prNroProtocGPD.BackgroundImageLayout = Nothing
        Me.prNroProtocGPD.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroProtocGPD.BorderStyle = Nothing
        Me.prNroProtocGPD.CausesValidation = Nothing
        Me.prNroProtocGPD.ComMascara = False
        Me.prNroProtocGPD.LabelText = "Nº Protocolo GPD:"
        Me.prNroProtocGPD.LeftControl = 135
        Me.prNroProtocGPD.LimpaQuandoZero = True
        Me.prNroProtocGPD.Location = New System.Drawing.Point(14, 277)
        Me.prNroProtocGPD.Mask = Nothing
        Me.prNroProtocGPD.MaxLenght = 0
        Me.prNroProtocGPD.MaxLength = 0
        Me.prNroProtocGPD.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroProtocGPD.Multiline = False
        Me.prNroProtocGPD.Name = "prNroProtocGPD"
        Me.prNroProtocGPD.NoBorderReadOnly = True
        Me.prNroProtocGPD.ReadOnly = True
        Me.prNroProtocGPD.ReadOnly_ = True
        Me.prNroProtocGPD.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroProtocGPD.SelectedText = ""
        Me.prNroProtocGPD.SelectionLength = 0
        Me.prNroProtocGPD.SelectionStart = 0
        Me.prNroProtocGPD.Size = New System.Drawing.Size(507, 20)
        Me.prNroProtocGPD.SomenteMaiusculas = False
        Me.prNroProtocGPD.TabelaAceitos = ""
        Me.prNroProtocGPD.TabelaNaoAceitos = ""
        Me.prNroProtocGPD.TabIndex = 11
        Me.prNroProtocGPD.TextValor = 0.0R
        Me.prNroProtocGPD.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroProtocGPD.UsarAceitosNaoAceitos = False
        Me.prNroProtocGPD.UseWaitCursor = Nothing
        Me.prNroProtocGPD.VlrMaxDecimais = CType(0, Short)
        Me.prNroProtocGPD.VlrMaxTamanho = CType(0, Short)
        '
        'prObs
        '
        Me.prObs.AccessibleRole = Nothing
        Me.prObs.AceitaAcentos = False
        Me.prObs.AutoCompleteMask = False
        Me.prObs.AutoScrollMargin = Nothing
        Me.prObs.AutoScrollMinSize = Nothing
        Me.prObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObs.BackColor = System.Drawing.Color.Transparent
        Me.prObs.BackgroundImage = Nothing
        Me.prObs.BackgroundImageLayout = Nothing
        Me.prObs.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObs.BorderStyle = Nothing
        Me.prObs.CausesValidation = Nothing
        Me.prObs.ComMascara = False
        Me.prObs.LabelText = "Observação:"
        Me.prObs.LeftControl = 135
        Me.prObs.LimpaQuandoZero = True
        Me.prObs.Location = New System.Drawing.Point(14, 329)
        Me.prObs.Mask = ""
        Me.prObs.MaxLenght = 0
        Me.prObs.MaxLength = 0
        Me.prObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObs.Multiline = False
        Me.prObs.Name = "prObs"
        Me.prObs.NoBorderReadOnly = True
        Me.prObs.ReadOnly = True
        Me.prObs.ReadOnly_ = True
        Me.prObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObs.SelectedText = ""
        Me.prObs.SelectionLength = 0
        Me.prObs.SelectionStart = 0
        Me.prObs.Size = New System.Drawing.Size(507, 20)
        Me.prObs.SomenteMaiusculas = False
        Me.prObs.TabelaAceitos = ""
        Me.prObs.TabelaNaoAceitos = ""
        Me.prObs.TabIndex = 12
        Me.prObs.TextValor = 0.0R
        Me.prObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObs.UsarAceitosNaoAceitos = False
        Me.prObs.UseWaitCursor = Nothing
        Me.prObs.VlrMaxDecimais = CType(0, Short)
        Me.prObs.VlrMaxTamanho = CType(0, Short)
        '
        'ucInstauracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prObs)
        Me.Controls.Add(Me.prNroProtocGPD)
        Me.Controls.Add(Me.prMotivo)
        Me.Controls.Add(Me.prDataNotificacao)
        Me.Controls.Add(Me.prFormaNotificacao)
        Me.Controls.Add(Me.prDataLimDefesa)
        Me.Controls.Add(Me.prCodEdital)
        Me.Controls.Add(Me.prDthGeracao)
        Me.Controls.Add(Me.prDthConfirmacao)
        Me.Controls.Add(Me.prDthPublicacao)
        Me.Controls.Add(Me.prDthCancelamento)
        Me.Controls.Add(Me.prLocalPublicacao)
        Me.Controls.Add(Me.prQtdNotif)
        Me.Name = "ucInstauracao"
        Me.Size = New System.Drawing.Size(534, 363)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDataLimDefesa As JalsaRia.prTextBox
    Friend WithEvents prDataNotificacao As JalsaRia.prTextBox
    Friend WithEvents prFormaNotificacao As JalsaRia.prTextBox
    Friend WithEvents prCodEdital As JalsaRia.prTextBox
    Friend WithEvents prDthGeracao As JalsaRia.prTextBox
    Friend WithEvents prQtdNotif As JalsaRia.prTextBox
    Friend WithEvents prLocalPublicacao As JalsaRia.prTextBox
    Friend WithEvents prDthConfirmacao As JalsaRia.prTextBox
    Friend WithEvents prDthPublicacao As JalsaRia.prTextBox
    Friend WithEvents prDthCancelamento As JalsaRia.prTextBox
    Friend WithEvents prMotivo As JalsaRia.prTextBox
    Friend WithEvents prNroProtocGPD As JalsaRia.prTextBox
    Friend WithEvents prObs As JalsaRia.prTextBox

End Class
