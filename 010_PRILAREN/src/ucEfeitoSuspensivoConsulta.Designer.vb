<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEfeitoSuspensivoConsulta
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabEfeito = New System.Windows.Forms.TabPage()
        Me.prObsLiberacao = New JalsaRia.prTextBox()
        Me.prMotivoEfeitoLib = New JalsaRia.prTextBox()
        Me.prDataLiberacao = New JalsaRia.prTextBox()
        Me.prObsEfeito = New JalsaRia.prTextBox()
        Me.prDataInicio = New JalsaRia.prTextBox()
        Me.prMotivoEfeitoSusp = New JalsaRia.prTextBox()
        Me.prTpEfeitoSusp = New JalsaRia.prTextBox()
        Me.tabDocumento = New System.Windows.Forms.TabPage()
        Me.grpDocExt = New System.Windows.Forms.GroupBox()
        Me.prEfeitoNroProt = New JalsaRia.prTextBox()
        Me.prEfeitoNroProc = New JalsaRia.prTextBox()
        Me.prEfeitoVara = New JalsaRia.prTextBox()
        Me.TabControl1.SuspendLayout()
        Me.tabEfeito.SuspendLayout()
        Me.tabDocumento.SuspendLayout()
        Me.grpDocExt.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabEfeito)
        Me.TabControl1.Controls.Add(Me.tabDocumento)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.MinimumSize = New System.Drawing.Size(528, 357)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(534, 363)
        Me.TabControl1.TabIndex = 0
        '
        'tabEfeito
        '
        Me.tabEfeito.Controls.Add(Me.prObsLiberacao)
        Me.tabEfeito.Controls.Add(Me.prMotivoEfeitoLib)
        Me.tabEfeito.Controls.Add(Me.prDataLiberacao)
        Me.tabEfeito.Controls.Add(Me.prObsEfeito)
        Me.tabEfeito.Controls.Add(Me.prDataInicio)
        Me.tabEfeito.Controls.Add(Me.prMotivoEfeitoSusp)
        Me.tabEfeito.Controls.Add(Me.prTpEfeitoSusp)
        Me.tabEfeito.Location = New System.Drawing.Point(4, 22)
        Me.tabEfeito.Name = "tabEfeito"
        Me.tabEfeito.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEfeito.Size = New System.Drawing.Size(526, 337)
        Me.tabEfeito.TabIndex = 0
        Me.tabEfeito.Text = "Efeito Suspensivo"
        Me.tabEfeito.UseVisualStyleBackColor = True
        '
        'prObsLiberacao
        '
        Me.prObsLiberacao.AccessibleRole = Nothing
        Me.prObsLiberacao.AceitaAcentos = True
        Me.prObsLiberacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prObsLiberacao.AutoScrollMargin = Nothing
        Me.prObsLiberacao.AutoScrollMinSize = Nothing
        Me.prObsLiberacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObsLiberacao.BackColor = System.Drawing.Color.Transparent
        Me.prObsLiberacao.BackgroundImage = Nothing
        Me.prObsLiberacao.BackgroundImageLayout = Nothing
        Me.prObsLiberacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObsLiberacao.BorderStyle = Nothing
        Me.prObsLiberacao.CausesValidation = Nothing
        Me.prObsLiberacao.ComMascara = False
        Me.prObsLiberacao.LabelText = "Observação Liberação: "
        Me.prObsLiberacao.LeftControl = 135
        Me.prObsLiberacao.LimpaQuandoZero = True
        Me.prObsLiberacao.Location = New System.Drawing.Point(6, 217)
        Me.prObsLiberacao.Mask = ""
        Me.prObsLiberacao.MaxLenght = CType(600, Short)
        Me.prObsLiberacao.MaxLength = CType(600, Long)
        Me.prObsLiberacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObsLiberacao.Multiline = True
        Me.prObsLiberacao.Name = "prObsLiberacao"
        Me.prObsLiberacao.NoBorderReadOnly = True
        Me.prObsLiberacao.ReadOnly = True
        Me.prObsLiberacao.ReadOnly_ = True
        Me.prObsLiberacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prObsLiberacao.SelectedText = ""
        Me.prObsLiberacao.SelectionLength = CType(0, Long)
        Me.prObsLiberacao.SelectionStart = CType(0, Long)
        Me.prObsLiberacao.Size = New System.Drawing.Size(503, 60)
        Me.prObsLiberacao.SomenteMaiusculas = False
        Me.prObsLiberacao.TabelaAceitos = ""
        Me.prObsLiberacao.TabelaNaoAceitos = ""
        Me.prObsLiberacao.TabIndex = 6
        Me.prObsLiberacao.TextValor = 0.0R
        Me.prObsLiberacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObsLiberacao.UsarAceitosNaoAceitos = False
        Me.prObsLiberacao.UseWaitCursor = Nothing
        Me.prObsLiberacao.VlrMaxDecimais = CType(0, Short)
        Me.prObsLiberacao.VlrMaxTamanho = CType(0, Short)
        '
        'prMotivoEfeitoLib
        '
        Me.prMotivoEfeitoLib.AccessibleRole = Nothing
        Me.prMotivoEfeitoLib.AceitaAcentos = False
        Me.prMotivoEfeitoLib.AutoScrollMargin = Nothing
        Me.prMotivoEfeitoLib.AutoScrollMinSize = Nothing
        Me.prMotivoEfeitoLib.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMotivoEfeitoLib.BackColor = System.Drawing.Color.Transparent
        Me.prMotivoEfeitoLib.BackgroundImage = Nothing
        Me.prMotivoEfeitoLib.BackgroundImageLayout = Nothing
        Me.prMotivoEfeitoLib.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMotivoEfeitoLib.BorderStyle = Nothing
        Me.prMotivoEfeitoLib.CausesValidation = Nothing
        Me.prMotivoEfeitoLib.ComMascara = False
        Me.prMotivoEfeitoLib.LabelText = "Motivo Efeito Liberação: "
        Me.prMotivoEfeitoLib.LeftControl = 135
        Me.prMotivoEfeitoLib.LimpaQuandoZero = True
        Me.prMotivoEfeitoLib.Location = New System.Drawing.Point(6, 191)
        Me.prMotivoEfeitoLib.Mask = ""
        Me.prMotivoEfeitoLib.MaxLenght = CType(0, Short)
        Me.prMotivoEfeitoLib.MaxLength = CType(0, Long)
        Me.prMotivoEfeitoLib.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMotivoEfeitoLib.Multiline = False
        Me.prMotivoEfeitoLib.Name = "prMotivoEfeitoLib"
        Me.prMotivoEfeitoLib.NoBorderReadOnly = True
        Me.prMotivoEfeitoLib.ReadOnly = True
        Me.prMotivoEfeitoLib.ReadOnly_ = True
        Me.prMotivoEfeitoLib.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMotivoEfeitoLib.SelectedText = ""
        Me.prMotivoEfeitoLib.SelectionLength = CType(0, Long)
        Me.prMotivoEfeitoLib.SelectionStart = CType(0, Long)
        Me.prMotivoEfeitoLib.Size = New System.Drawing.Size(503, 20)
        Me.prMotivoEfeitoLib.SomenteMaiusculas = False
        Me.prMotivoEfeitoLib.TabelaAceitos = ""
        Me.prMotivoEfeitoLib.TabelaNaoAceitos = ""
        Me.prMotivoEfeitoLib.TabIndex = 5
        Me.prMotivoEfeitoLib.TextValor = 0.0R
        Me.prMotivoEfeitoLib.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivoEfeitoLib.UsarAceitosNaoAceitos = False
        Me.prMotivoEfeitoLib.UseWaitCursor = Nothing
        Me.prMotivoEfeitoLib.VlrMaxDecimais = CType(0, Short)
        Me.prMotivoEfeitoLib.VlrMaxTamanho = CType(0, Short)
        '
        'prDataLiberacao
        '
        Me.prDataLiberacao.AccessibleRole = Nothing
        Me.prDataLiberacao.AceitaAcentos = False
        Me.prDataLiberacao.AutoScrollMargin = Nothing
        Me.prDataLiberacao.AutoScrollMinSize = Nothing
        Me.prDataLiberacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataLiberacao.BackColor = System.Drawing.Color.Transparent
        Me.prDataLiberacao.BackgroundImage = Nothing
        Me.prDataLiberacao.BackgroundImageLayout = Nothing
        Me.prDataLiberacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLiberacao.BorderStyle = Nothing
        Me.prDataLiberacao.CausesValidation = Nothing
        Me.prDataLiberacao.ComMascara = True
        Me.prDataLiberacao.LabelText = "Data de liberação: "
        Me.prDataLiberacao.LeftControl = 135
        Me.prDataLiberacao.LimpaQuandoZero = True
        Me.prDataLiberacao.Location = New System.Drawing.Point(6, 165)
        Me.prDataLiberacao.Mask = "##/##/####"
        Me.prDataLiberacao.MaxLenght = CType(0, Short)
        Me.prDataLiberacao.MaxLength = CType(0, Long)
        Me.prDataLiberacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataLiberacao.Multiline = False
        Me.prDataLiberacao.Name = "prDataLiberacao"
        Me.prDataLiberacao.NoBorderReadOnly = True
        Me.prDataLiberacao.ReadOnly = True
        Me.prDataLiberacao.ReadOnly_ = True
        Me.prDataLiberacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataLiberacao.SelectedText = ""
        Me.prDataLiberacao.SelectionLength = CType(0, Long)
        Me.prDataLiberacao.SelectionStart = CType(0, Long)
        Me.prDataLiberacao.Size = New System.Drawing.Size(235, 20)
        Me.prDataLiberacao.SomenteMaiusculas = False
        Me.prDataLiberacao.TabelaAceitos = ""
        Me.prDataLiberacao.TabelaNaoAceitos = ""
        Me.prDataLiberacao.TabIndex = 4
        Me.prDataLiberacao.TextValor = 0.0R
        Me.prDataLiberacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataLiberacao.UsarAceitosNaoAceitos = False
        Me.prDataLiberacao.UseWaitCursor = Nothing
        Me.prDataLiberacao.VlrMaxDecimais = CType(0, Short)
        Me.prDataLiberacao.VlrMaxTamanho = CType(0, Short)
        '
        'prObsEfeito
        '
        Me.prObsEfeito.AccessibleRole = Nothing
        Me.prObsEfeito.AceitaAcentos = True
        Me.prObsEfeito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prObsEfeito.AutoScrollMargin = Nothing
        Me.prObsEfeito.AutoScrollMinSize = Nothing
        Me.prObsEfeito.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObsEfeito.BackColor = System.Drawing.Color.Transparent
        Me.prObsEfeito.BackgroundImage = Nothing
        Me.prObsEfeito.BackgroundImageLayout = Nothing
        Me.prObsEfeito.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObsEfeito.BorderStyle = Nothing
        Me.prObsEfeito.CausesValidation = Nothing
        Me.prObsEfeito.ComMascara = False
        Me.prObsEfeito.LabelText = "Observação Efeito Suspensivo: "
        Me.prObsEfeito.LeftControl = 160
        Me.prObsEfeito.LimpaQuandoZero = True
        Me.prObsEfeito.Location = New System.Drawing.Point(6, 89)
        Me.prObsEfeito.Mask = ""
        Me.prObsEfeito.MaxLenght = CType(600, Short)
        Me.prObsEfeito.MaxLength = CType(600, Long)
        Me.prObsEfeito.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObsEfeito.Multiline = True
        Me.prObsEfeito.Name = "prObsEfeito"
        Me.prObsEfeito.NoBorderReadOnly = True
        Me.prObsEfeito.ReadOnly = True
        Me.prObsEfeito.ReadOnly_ = True
        Me.prObsEfeito.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prObsEfeito.SelectedText = ""
        Me.prObsEfeito.SelectionLength = CType(0, Long)
        Me.prObsEfeito.SelectionStart = CType(0, Long)
        Me.prObsEfeito.Size = New System.Drawing.Size(503, 60)
        Me.prObsEfeito.SomenteMaiusculas = False
        Me.prObsEfeito.TabelaAceitos = ""
        Me.prObsEfeito.TabelaNaoAceitos = ""
        Me.prObsEfeito.TabIndex = 3
        Me.prObsEfeito.TextValor = 0.0R
        Me.prObsEfeito.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObsEfeito.UsarAceitosNaoAceitos = False
        Me.prObsEfeito.UseWaitCursor = Nothing
        Me.prObsEfeito.VlrMaxDecimais = CType(0, Short)
        Me.prObsEfeito.VlrMaxTamanho = CType(0, Short)
        '
        'prDataInicio
        '
        Me.prDataInicio.AccessibleRole = Nothing
        Me.prDataInicio.AceitaAcentos = False
        Me.prDataInicio.AutoScrollMargin = Nothing
        Me.prDataInicio.AutoScrollMinSize = Nothing
        Me.prDataInicio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataInicio.BackColor = System.Drawing.Color.Transparent
        Me.prDataInicio.BackgroundImage = Nothing
        Me.prDataInicio.BackgroundImageLayout = Nothing
        Me.prDataInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataInicio.BorderStyle = Nothing
        Me.prDataInicio.CausesValidation = Nothing
        Me.prDataInicio.ComMascara = True
        Me.prDataInicio.LabelText = "Data de início: "
        Me.prDataInicio.LeftControl = 135
        Me.prDataInicio.LimpaQuandoZero = True
        Me.prDataInicio.Location = New System.Drawing.Point(6, 63)
        Me.prDataInicio.Mask = "##/##/####"
        Me.prDataInicio.MaxLenght = CType(0, Short)
        Me.prDataInicio.MaxLength = CType(0, Long)
        Me.prDataInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataInicio.Multiline = False
        Me.prDataInicio.Name = "prDataInicio"
        Me.prDataInicio.NoBorderReadOnly = True
        Me.prDataInicio.ReadOnly = True
        Me.prDataInicio.ReadOnly_ = True
        Me.prDataInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataInicio.SelectedText = ""
        Me.prDataInicio.SelectionLength = CType(0, Long)
        Me.prDataInicio.SelectionStart = CType(0, Long)
        Me.prDataInicio.Size = New System.Drawing.Size(235, 20)
        Me.prDataInicio.SomenteMaiusculas = False
        Me.prDataInicio.TabelaAceitos = ""
        Me.prDataInicio.TabelaNaoAceitos = ""
        Me.prDataInicio.TabIndex = 2
        Me.prDataInicio.TextValor = 0.0R
        Me.prDataInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataInicio.UsarAceitosNaoAceitos = False
        Me.prDataInicio.UseWaitCursor = Nothing
        Me.prDataInicio.VlrMaxDecimais = CType(0, Short)
        Me.prDataInicio.VlrMaxTamanho = CType(0, Short)
        '
        'prMotivoEfeitoSusp
        '
        Me.prMotivoEfeitoSusp.AccessibleRole = Nothing
        Me.prMotivoEfeitoSusp.AceitaAcentos = False
        Me.prMotivoEfeitoSusp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prMotivoEfeitoSusp.AutoScrollMargin = Nothing
        Me.prMotivoEfeitoSusp.AutoScrollMinSize = Nothing
        Me.prMotivoEfeitoSusp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMotivoEfeitoSusp.BackColor = System.Drawing.Color.Transparent
        Me.prMotivoEfeitoSusp.BackgroundImage = Nothing
        Me.prMotivoEfeitoSusp.BackgroundImageLayout = Nothing
        Me.prMotivoEfeitoSusp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMotivoEfeitoSusp.BorderStyle = Nothing
        Me.prMotivoEfeitoSusp.CausesValidation = Nothing
        Me.prMotivoEfeitoSusp.ComMascara = False
        Me.prMotivoEfeitoSusp.LabelText = "Motivo Efeito Suspensivo: "
        Me.prMotivoEfeitoSusp.LeftControl = 135
        Me.prMotivoEfeitoSusp.LimpaQuandoZero = True
        Me.prMotivoEfeitoSusp.Location = New System.Drawing.Point(6, 37)
        Me.prMotivoEfeitoSusp.Mask = ""
        Me.prMotivoEfeitoSusp.MaxLenght = CType(0, Short)
        Me.prMotivoEfeitoSusp.MaxLength = CType(0, Long)
        Me.prMotivoEfeitoSusp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMotivoEfeitoSusp.Multiline = False
        Me.prMotivoEfeitoSusp.Name = "prMotivoEfeitoSusp"
        Me.prMotivoEfeitoSusp.NoBorderReadOnly = True
        Me.prMotivoEfeitoSusp.ReadOnly = True
        Me.prMotivoEfeitoSusp.ReadOnly_ = True
        Me.prMotivoEfeitoSusp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMotivoEfeitoSusp.SelectedText = ""
        Me.prMotivoEfeitoSusp.SelectionLength = CType(0, Long)
        Me.prMotivoEfeitoSusp.SelectionStart = CType(0, Long)
        Me.prMotivoEfeitoSusp.Size = New System.Drawing.Size(503, 20)
        Me.prMotivoEfeitoSusp.SomenteMaiusculas = False
        Me.prMotivoEfeitoSusp.TabelaAceitos = ""
        Me.prMotivoEfeitoSusp.TabelaNaoAceitos = ""
        Me.prMotivoEfeitoSusp.TabIndex = 1
        Me.prMotivoEfeitoSusp.TextValor = 0.0R
        Me.prMotivoEfeitoSusp.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivoEfeitoSusp.UsarAceitosNaoAceitos = False
        Me.prMotivoEfeitoSusp.UseWaitCursor = Nothing
        Me.prMotivoEfeitoSusp.VlrMaxDecimais = CType(0, Short)
        Me.prMotivoEfeitoSusp.VlrMaxTamanho = CType(0, Short)
        '
        'prTpEfeitoSusp
        '
        Me.prTpEfeitoSusp.AccessibleRole = Nothing
        Me.prTpEfeitoSusp.AceitaAcentos = False
        Me.prTpEfeitoSusp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTpEfeitoSusp.AutoScrollMargin = Nothing
        Me.prTpEfeitoSusp.AutoScrollMinSize = Nothing
        Me.prTpEfeitoSusp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTpEfeitoSusp.BackColor = System.Drawing.Color.Transparent
        Me.prTpEfeitoSusp.BackgroundImage = Nothing
        Me.prTpEfeitoSusp.BackgroundImageLayout = Nothing
        Me.prTpEfeitoSusp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpEfeitoSusp.BorderStyle = Nothing
        Me.prTpEfeitoSusp.CausesValidation = Nothing
        Me.prTpEfeitoSusp.ComMascara = False
        Me.prTpEfeitoSusp.LabelText = "Tipo Efeito Suspensivo: "
        Me.prTpEfeitoSusp.LeftControl = 135
        Me.prTpEfeitoSusp.LimpaQuandoZero = True
        Me.prTpEfeitoSusp.Location = New System.Drawing.Point(6, 11)
        Me.prTpEfeitoSusp.Mask = ""
        Me.prTpEfeitoSusp.MaxLenght = CType(0, Short)
        Me.prTpEfeitoSusp.MaxLength = CType(0, Long)
        Me.prTpEfeitoSusp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTpEfeitoSusp.Multiline = False
        Me.prTpEfeitoSusp.Name = "prTpEfeitoSusp"
        Me.prTpEfeitoSusp.NoBorderReadOnly = True
        Me.prTpEfeitoSusp.ReadOnly = True
        Me.prTpEfeitoSusp.ReadOnly_ = True
        Me.prTpEfeitoSusp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpEfeitoSusp.SelectedText = ""
        Me.prTpEfeitoSusp.SelectionLength = CType(0, Long)
        Me.prTpEfeitoSusp.SelectionStart = CType(0, Long)
        Me.prTpEfeitoSusp.Size = New System.Drawing.Size(503, 20)
        Me.prTpEfeitoSusp.SomenteMaiusculas = False
        Me.prTpEfeitoSusp.TabelaAceitos = ""
        Me.prTpEfeitoSusp.TabelaNaoAceitos = ""
        Me.prTpEfeitoSusp.TabIndex = 0
        Me.prTpEfeitoSusp.TextValor = 0.0R
        Me.prTpEfeitoSusp.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTpEfeitoSusp.UsarAceitosNaoAceitos = False
        Me.prTpEfeitoSusp.UseWaitCursor = Nothing
        Me.prTpEfeitoSusp.VlrMaxDecimais = CType(0, Short)
        Me.prTpEfeitoSusp.VlrMaxTamanho = CType(0, Short)
        '
        'tabDocumento
        '
        Me.tabDocumento.Controls.Add(Me.grpDocExt)
        Me.tabDocumento.Location = New System.Drawing.Point(4, 22)
        Me.tabDocumento.Name = "tabDocumento"
        Me.tabDocumento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDocumento.Size = New System.Drawing.Size(526, 337)
        Me.tabDocumento.TabIndex = 1
        Me.tabDocumento.Text = "Documento"
        Me.tabDocumento.UseVisualStyleBackColor = True
        '
        'grpDocExt
        '
        Me.grpDocExt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDocExt.Controls.Add(Me.prEfeitoNroProt)
        Me.grpDocExt.Controls.Add(Me.prEfeitoNroProc)
        Me.grpDocExt.Controls.Add(Me.prEfeitoVara)
        Me.grpDocExt.Location = New System.Drawing.Point(6, 7)
        Me.grpDocExt.Name = "grpDocExt"
        Me.grpDocExt.Size = New System.Drawing.Size(502, 96)
        Me.grpDocExt.TabIndex = 0
        Me.grpDocExt.TabStop = False
        Me.grpDocExt.Text = "Documento Efeito Suspensivo"
        '
        'prEfeitoNroProt
        '
        Me.prEfeitoNroProt.AccessibleRole = Nothing
        Me.prEfeitoNroProt.AceitaAcentos = False
        Me.prEfeitoNroProt.AutoScrollMargin = Nothing
        Me.prEfeitoNroProt.AutoScrollMinSize = Nothing
        Me.prEfeitoNroProt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEfeitoNroProt.BackColor = System.Drawing.Color.Transparent
        Me.prEfeitoNroProt.BackgroundImage = Nothing
        Me.prEfeitoNroProt.BackgroundImageLayout = Nothing
        Me.prEfeitoNroProt.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEfeitoNroProt.BorderStyle = Nothing
        Me.prEfeitoNroProt.CausesValidation = Nothing
        Me.prEfeitoNroProt.ComMascara = False
        Me.prEfeitoNroProt.LabelText = "Nº Protocolo: "
        Me.prEfeitoNroProt.LeftControl = 135
        Me.prEfeitoNroProt.LimpaQuandoZero = True
        Me.prEfeitoNroProt.Location = New System.Drawing.Point(6, 65)
        Me.prEfeitoNroProt.Mask = ""
        Me.prEfeitoNroProt.MaxLenght = CType(0, Short)
        Me.prEfeitoNroProt.MaxLength = CType(0, Long)
        Me.prEfeitoNroProt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEfeitoNroProt.Multiline = False
        Me.prEfeitoNroProt.Name = "prEfeitoNroProt"
        Me.prEfeitoNroProt.NoBorderReadOnly = True
        Me.prEfeitoNroProt.ReadOnly = True
        Me.prEfeitoNroProt.ReadOnly_ = True
        Me.prEfeitoNroProt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEfeitoNroProt.SelectedText = ""
        Me.prEfeitoNroProt.SelectionLength = CType(0, Long)
        Me.prEfeitoNroProt.SelectionStart = CType(0, Long)
        Me.prEfeitoNroProt.Size = New System.Drawing.Size(235, 20)
        Me.prEfeitoNroProt.SomenteMaiusculas = False
        Me.prEfeitoNroProt.TabelaAceitos = ""
        Me.prEfeitoNroProt.TabelaNaoAceitos = ""
        Me.prEfeitoNroProt.TabIndex = 8
        Me.prEfeitoNroProt.TextValor = 0.0R
        Me.prEfeitoNroProt.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEfeitoNroProt.UsarAceitosNaoAceitos = False
        Me.prEfeitoNroProt.UseWaitCursor = Nothing
        Me.prEfeitoNroProt.VlrMaxDecimais = CType(0, Short)
        Me.prEfeitoNroProt.VlrMaxTamanho = CType(0, Short)
        '
        'prEfeitoNroProc
        '
        Me.prEfeitoNroProc.AccessibleRole = Nothing
        Me.prEfeitoNroProc.AceitaAcentos = False
        Me.prEfeitoNroProc.AutoScrollMargin = Nothing
        Me.prEfeitoNroProc.AutoScrollMinSize = Nothing
        Me.prEfeitoNroProc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEfeitoNroProc.BackColor = System.Drawing.Color.Transparent
        Me.prEfeitoNroProc.BackgroundImage = Nothing
        Me.prEfeitoNroProc.BackgroundImageLayout = Nothing
        Me.prEfeitoNroProc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEfeitoNroProc.BorderStyle = Nothing
        Me.prEfeitoNroProc.CausesValidation = Nothing
        Me.prEfeitoNroProc.ComMascara = False
        Me.prEfeitoNroProc.LabelText = "Nº Processo:"
        Me.prEfeitoNroProc.LeftControl = 135
        Me.prEfeitoNroProc.LimpaQuandoZero = True
        Me.prEfeitoNroProc.Location = New System.Drawing.Point(6, 43)
        Me.prEfeitoNroProc.Mask = ""
        Me.prEfeitoNroProc.MaxLenght = CType(0, Short)
        Me.prEfeitoNroProc.MaxLength = CType(0, Long)
        Me.prEfeitoNroProc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEfeitoNroProc.Multiline = False
        Me.prEfeitoNroProc.Name = "prEfeitoNroProc"
        Me.prEfeitoNroProc.NoBorderReadOnly = True
        Me.prEfeitoNroProc.ReadOnly = True
        Me.prEfeitoNroProc.ReadOnly_ = True
        Me.prEfeitoNroProc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEfeitoNroProc.SelectedText = ""
        Me.prEfeitoNroProc.SelectionLength = CType(0, Long)
        Me.prEfeitoNroProc.SelectionStart = CType(0, Long)
        Me.prEfeitoNroProc.Size = New System.Drawing.Size(235, 20)
        Me.prEfeitoNroProc.SomenteMaiusculas = False
        Me.prEfeitoNroProc.TabelaAceitos = ""
        Me.prEfeitoNroProc.TabelaNaoAceitos = ""
        Me.prEfeitoNroProc.TabIndex = 7
        Me.prEfeitoNroProc.TextValor = 0.0R
        Me.prEfeitoNroProc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEfeitoNroProc.UsarAceitosNaoAceitos = False
        Me.prEfeitoNroProc.UseWaitCursor = Nothing
        Me.prEfeitoNroProc.VlrMaxDecimais = CType(0, Short)
        Me.prEfeitoNroProc.VlrMaxTamanho = CType(0, Short)
        '
        'prEfeitoVara
        '
        Me.prEfeitoVara.AccessibleRole = Nothing
        Me.prEfeitoVara.AceitaAcentos = False
        Me.prEfeitoVara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prEfeitoVara.AutoScrollMargin = Nothing
        Me.prEfeitoVara.AutoScrollMinSize = Nothing
        Me.prEfeitoVara.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEfeitoVara.BackColor = System.Drawing.Color.Transparent
        Me.prEfeitoVara.BackgroundImage = Nothing
        Me.prEfeitoVara.BackgroundImageLayout = Nothing
        Me.prEfeitoVara.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEfeitoVara.BorderStyle = Nothing
        Me.prEfeitoVara.CausesValidation = Nothing
        Me.prEfeitoVara.ComMascara = False
        Me.prEfeitoVara.LabelText = "Vara: "
        Me.prEfeitoVara.LeftControl = 135
        Me.prEfeitoVara.LimpaQuandoZero = True
        Me.prEfeitoVara.Location = New System.Drawing.Point(6, 19)
        Me.prEfeitoVara.Mask = ""
        Me.prEfeitoVara.MaxLenght = CType(0, Short)
        Me.prEfeitoVara.MaxLength = CType(0, Long)
        Me.prEfeitoVara.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEfeitoVara.Multiline = False
        Me.prEfeitoVara.Name = "prEfeitoVara"
        Me.prEfeitoVara.NoBorderReadOnly = True
        Me.prEfeitoVara.ReadOnly = True
        Me.prEfeitoVara.ReadOnly_ = True
        Me.prEfeitoVara.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEfeitoVara.SelectedText = ""
        Me.prEfeitoVara.SelectionLength = CType(0, Long)
        Me.prEfeitoVara.SelectionStart = CType(0, Long)
        Me.prEfeitoVara.Size = New System.Drawing.Size(490, 20)
        Me.prEfeitoVara.SomenteMaiusculas = False
        Me.prEfeitoVara.TabelaAceitos = ""
        Me.prEfeitoVara.TabelaNaoAceitos = ""
        Me.prEfeitoVara.TabIndex = 6
        Me.prEfeitoVara.TextValor = 0.0R
        Me.prEfeitoVara.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEfeitoVara.UsarAceitosNaoAceitos = False
        Me.prEfeitoVara.UseWaitCursor = Nothing
        Me.prEfeitoVara.VlrMaxDecimais = CType(0, Short)
        Me.prEfeitoVara.VlrMaxTamanho = CType(0, Short)
        '
        'ucEfeitoSuspensivoConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucEfeitoSuspensivoConsulta"
        Me.Size = New System.Drawing.Size(534, 363)
        Me.TabControl1.ResumeLayout(False)
        Me.tabEfeito.ResumeLayout(False)
        Me.tabDocumento.ResumeLayout(False)
        Me.grpDocExt.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabEfeito As System.Windows.Forms.TabPage
    Friend WithEvents tabDocumento As System.Windows.Forms.TabPage
    Friend WithEvents prDataLiberacao As JalsaRia.prTextBox
    Friend WithEvents prObsEfeito As JalsaRia.prTextBox
    Friend WithEvents prDataInicio As JalsaRia.prTextBox
    Friend WithEvents prMotivoEfeitoSusp As JalsaRia.prTextBox
    Friend WithEvents prTpEfeitoSusp As JalsaRia.prTextBox
    Friend WithEvents prObsLiberacao As JalsaRia.prTextBox
    Friend WithEvents prMotivoEfeitoLib As JalsaRia.prTextBox
    Friend WithEvents grpDocExt As System.Windows.Forms.GroupBox
    Friend WithEvents prEfeitoNroProt As JalsaRia.prTextBox
    Friend WithEvents prEfeitoNroProc As JalsaRia.prTextBox
    Friend WithEvents prEfeitoVara As JalsaRia.prTextBox

End Class
