Imports ZALVORO.Modulo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAcidenteGrave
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
        Me.components = New System.ComponentModel.Container()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.tabDocumentos = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbTipOrgao = New JalsaRia.prCombo()
        Me.prTxtDescricao = New JalsaRia.prTextBox()
        Me.btnNovoVaraJud = New JalsaRia.prButton()
        Me.btnNovoTipoDoc = New JalsaRia.prButton()
        Me.txtNumeroProtocolo = New JalsaRia.prTextBox()
        Me.txtNumeroProcesso = New JalsaRia.prTextBox()
        Me.prVaraJudicial = New JalsaRia.prCombo()
        Me.txtDataDocumento = New JalsaRia.prDataHora()
        Me.txtNumeroDocumento = New JalsaRia.prTextBox()
        Me.prTipoDocumento = New JalsaRia.prCombo()
        Me.tabPena = New System.Windows.Forms.TabPage()
        Me.ucpPenaJudicial = New PRILAREN.ucPenaCNH()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabControl.SuspendLayout()
        Me.tabDocumentos.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabPena.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabControl
        '
        Me.tabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControl.Controls.Add(Me.tabDocumentos)
        Me.tabControl.Controls.Add(Me.tabPena)
        Me.tabControl.Location = New System.Drawing.Point(3, 3)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(592, 444)
        Me.tabControl.TabIndex = 0
        '
        'tabDocumentos
        '
        Me.tabDocumentos.Controls.Add(Me.GroupBox1)
        Me.tabDocumentos.Location = New System.Drawing.Point(4, 22)
        Me.tabDocumentos.Name = "tabDocumentos"
        Me.tabDocumentos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDocumentos.Size = New System.Drawing.Size(584, 418)
        Me.tabDocumentos.TabIndex = 0
        Me.tabDocumentos.Text = "Documentos"
        Me.tabDocumentos.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbTipOrgao)
        Me.GroupBox1.Controls.Add(Me.prTxtDescricao)
        Me.GroupBox1.Controls.Add(Me.btnNovoVaraJud)
        Me.GroupBox1.Controls.Add(Me.btnNovoTipoDoc)
        Me.GroupBox1.Controls.Add(Me.txtNumeroProtocolo)
        Me.GroupBox1.Controls.Add(Me.txtNumeroProcesso)
        Me.GroupBox1.Controls.Add(Me.prVaraJudicial)
        Me.GroupBox1.Controls.Add(Me.txtDataDocumento)
        Me.GroupBox1.Controls.Add(Me.txtNumeroDocumento)
        Me.GroupBox1.Controls.Add(Me.prTipoDocumento)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 376)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'cbTipOrgao
        '
        Me.cbTipOrgao.AceitaAcentos = True
        Me.cbTipOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipOrgao.ChaveHistorico = ""
        Me.cbTipOrgao.ColDelim = "|"
        Me.cbTipOrgao.DisplayMember = ""
        Me.cbTipOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipOrgao.LabelText = "Tipo Órgão:"
        Me.cbTipOrgao.LeftControl = 100
        Me.cbTipOrgao.ListIndex = -1
        Me.cbTipOrgao.Location = New System.Drawing.Point(8, 98)
        Me.cbTipOrgao.MaxLength = 0
        Me.cbTipOrgao.Name = "cbTipOrgao"
        Me.cbTipOrgao.ReadOnly = False
        Me.cbTipOrgao.ReadOnly_ = False
        Me.cbTipOrgao.SelectedIndex = -1
        Me.cbTipOrgao.SelectedItem = Nothing
        Me.cbTipOrgao.SelectionLength = -1
        Me.cbTipOrgao.SelectionStart = -1
        Me.cbTipOrgao.Size = New System.Drawing.Size(301, 21)
        Me.cbTipOrgao.SomenteMaiusculas = False
        Me.cbTipOrgao.Sorted = False
        Me.cbTipOrgao.TabIndex = 4
        Me.cbTipOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbTipOrgao.UsarHistorico = False
        Me.cbTipOrgao.Value = Nothing
        Me.cbTipOrgao.ValueCol = 0
        Me.cbTipOrgao.ValueMember = ""
        '
        'prTxtDescricao
        '
        Me.prTxtDescricao.AccessibleRole = Nothing
        Me.prTxtDescricao.AceitaAcentos = True
        Me.prTxtDescricao.AutoCompleteMask = False
        Me.prTxtDescricao.AutoScrollMargin = Nothing
        Me.prTxtDescricao.AutoScrollMinSize = Nothing
        Me.prTxtDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtDescricao.BackColor = System.Drawing.Color.Transparent
        Me.prTxtDescricao.BackgroundImage = Nothing
        Me.prTxtDescricao.BackgroundImageLayout = Nothing
        Me.prTxtDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtDescricao.BorderStyle = Nothing
        Me.prTxtDescricao.CausesValidation = Nothing
        Me.prTxtDescricao.ComMascara = False
        Me.prTxtDescricao.LabelText = "Descrição Sucinta:"
        Me.prTxtDescricao.LeftControl = 100
        Me.prTxtDescricao.LimpaQuandoZero = True
        Me.prTxtDescricao.Location = New System.Drawing.Point(8, 204)
        Me.prTxtDescricao.Mask = ""
        Me.prTxtDescricao.MaxLenght = 500
        Me.prTxtDescricao.MaxLength = 500
        Me.prTxtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtDescricao.Multiline = True
        Me.prTxtDescricao.Name = "prTxtDescricao"
        Me.prTxtDescricao.NoBorderReadOnly = False
        Me.prTxtDescricao.ReadOnly = False
        Me.prTxtDescricao.ReadOnly_ = False
        Me.prTxtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtDescricao.SelectedText = ""
        Me.prTxtDescricao.SelectionLength = 0
        Me.prTxtDescricao.SelectionStart = 0
        Me.prTxtDescricao.Size = New System.Drawing.Size(452, 151)
        Me.prTxtDescricao.SomenteMaiusculas = False
        Me.prTxtDescricao.TabelaAceitos = ""
        Me.prTxtDescricao.TabelaNaoAceitos = ""
        Me.prTxtDescricao.TabIndex = 9
        Me.prTxtDescricao.TextValor = 0
        Me.prTxtDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtDescricao.UsarAceitosNaoAceitos = False
        Me.prTxtDescricao.UseWaitCursor = Nothing
        Me.prTxtDescricao.VlrMaxDecimais = CType(0, Short)
        Me.prTxtDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'btnNovoVaraJud
        '
        Me.btnNovoVaraJud.Location = New System.Drawing.Point(466, 125)
        Me.btnNovoVaraJud.Name = "btnNovoVaraJud"
        Me.btnNovoVaraJud.Size = New System.Drawing.Size(52, 23)
        Me.btnNovoVaraJud.TabIndex = 6
        Me.btnNovoVaraJud.Text = "Novo"
        Me.btnNovoVaraJud.UseVisualStyleBackColor = True
        '
        'btnNovoTipoDoc
        '
        Me.btnNovoTipoDoc.Location = New System.Drawing.Point(466, 19)
        Me.btnNovoTipoDoc.Name = "btnNovoTipoDoc"
        Me.btnNovoTipoDoc.Size = New System.Drawing.Size(52, 23)
        Me.btnNovoTipoDoc.TabIndex = 1
        Me.btnNovoTipoDoc.Text = "Novo"
        Me.btnNovoTipoDoc.UseVisualStyleBackColor = True
        '
        'txtNumeroProtocolo
        '
        Me.txtNumeroProtocolo.AccessibleRole = Nothing
        Me.txtNumeroProtocolo.AceitaAcentos = True
        Me.txtNumeroProtocolo.AutoCompleteMask = False
        Me.txtNumeroProtocolo.AutoScrollMargin = Nothing
        Me.txtNumeroProtocolo.AutoScrollMinSize = Nothing
        Me.txtNumeroProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroProtocolo.BackgroundImage = Nothing
        Me.txtNumeroProtocolo.BackgroundImageLayout = Nothing
        Me.txtNumeroProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroProtocolo.BorderStyle = Nothing
        Me.txtNumeroProtocolo.CausesValidation = Nothing
        Me.txtNumeroProtocolo.ComMascara = True
        Me.txtNumeroProtocolo.LabelText = "Nº Protocolo:"
        Me.txtNumeroProtocolo.LeftControl = 100
        Me.txtNumeroProtocolo.LimpaQuandoZero = True
        Me.txtNumeroProtocolo.Location = New System.Drawing.Point(8, 178)
        Me.txtNumeroProtocolo.Mask = "999999999/9999"
        Me.txtNumeroProtocolo.MaxLenght = 0
        Me.txtNumeroProtocolo.MaxLength = 0
        Me.txtNumeroProtocolo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroProtocolo.Multiline = False
        Me.txtNumeroProtocolo.Name = "txtNumeroProtocolo"
        Me.txtNumeroProtocolo.NoBorderReadOnly = False
        Me.txtNumeroProtocolo.ReadOnly = False
        Me.txtNumeroProtocolo.ReadOnly_ = False
        Me.txtNumeroProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroProtocolo.SelectedText = ""
        Me.txtNumeroProtocolo.SelectionLength = 0
        Me.txtNumeroProtocolo.SelectionStart = 0
        Me.txtNumeroProtocolo.Size = New System.Drawing.Size(452, 20)
        Me.txtNumeroProtocolo.SomenteMaiusculas = False
        Me.txtNumeroProtocolo.TabelaAceitos = ""
        Me.txtNumeroProtocolo.TabelaNaoAceitos = ""
        Me.txtNumeroProtocolo.TabIndex = 8
        Me.txtNumeroProtocolo.TextValor = 0
        Me.txtNumeroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNumeroProtocolo.UseWaitCursor = Nothing
        Me.txtNumeroProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'txtNumeroProcesso
        '
        Me.txtNumeroProcesso.AccessibleRole = Nothing
        Me.txtNumeroProcesso.AceitaAcentos = True
        Me.txtNumeroProcesso.AutoCompleteMask = False
        Me.txtNumeroProcesso.AutoScrollMargin = Nothing
        Me.txtNumeroProcesso.AutoScrollMinSize = Nothing
        Me.txtNumeroProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroProcesso.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroProcesso.BackgroundImage = Nothing
        Me.txtNumeroProcesso.BackgroundImageLayout = Nothing
        Me.txtNumeroProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroProcesso.BorderStyle = Nothing
        Me.txtNumeroProcesso.CausesValidation = Nothing
        Me.txtNumeroProcesso.ComMascara = False
        Me.txtNumeroProcesso.LabelText = "Nº Processo:"
        Me.txtNumeroProcesso.LeftControl = 100
        Me.txtNumeroProcesso.LimpaQuandoZero = True
        Me.txtNumeroProcesso.Location = New System.Drawing.Point(8, 152)
        Me.txtNumeroProcesso.Mask = ""
        Me.txtNumeroProcesso.MaxLenght = 37
        Me.txtNumeroProcesso.MaxLength = 37
        Me.txtNumeroProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroProcesso.Multiline = False
        Me.txtNumeroProcesso.Name = "txtNumeroProcesso"
        Me.txtNumeroProcesso.NoBorderReadOnly = False
        Me.txtNumeroProcesso.ReadOnly = False
        Me.txtNumeroProcesso.ReadOnly_ = False
        Me.txtNumeroProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroProcesso.SelectedText = ""
        Me.txtNumeroProcesso.SelectionLength = 0
        Me.txtNumeroProcesso.SelectionStart = 0
        Me.txtNumeroProcesso.Size = New System.Drawing.Size(452, 20)
        Me.txtNumeroProcesso.SomenteMaiusculas = False
        Me.txtNumeroProcesso.TabelaAceitos = ""
        Me.txtNumeroProcesso.TabelaNaoAceitos = ""
        Me.txtNumeroProcesso.TabIndex = 7
        Me.txtNumeroProcesso.TextValor = 0
        Me.txtNumeroProcesso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroProcesso.UsarAceitosNaoAceitos = False
        Me.txtNumeroProcesso.UseWaitCursor = Nothing
        Me.txtNumeroProcesso.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'prVaraJudicial
        '
        Me.prVaraJudicial.AceitaAcentos = True
        Me.prVaraJudicial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prVaraJudicial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prVaraJudicial.ChaveHistorico = ""
        Me.prVaraJudicial.ColDelim = "|"
        Me.prVaraJudicial.DisplayMember = ""
        Me.prVaraJudicial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prVaraJudicial.LabelText = "Órgão Oficial:"
        Me.prVaraJudicial.LeftControl = 100
        Me.prVaraJudicial.ListIndex = -1
        Me.prVaraJudicial.Location = New System.Drawing.Point(8, 125)
        Me.prVaraJudicial.MaxLength = 0
        Me.prVaraJudicial.Name = "prVaraJudicial"
        Me.prVaraJudicial.ReadOnly = False
        Me.prVaraJudicial.ReadOnly_ = False
        Me.prVaraJudicial.SelectedIndex = -1
        Me.prVaraJudicial.SelectedItem = Nothing
        Me.prVaraJudicial.SelectionLength = -1
        Me.prVaraJudicial.SelectionStart = -1
        Me.prVaraJudicial.Size = New System.Drawing.Size(452, 21)
        Me.prVaraJudicial.SomenteMaiusculas = False
        Me.prVaraJudicial.Sorted = False
        Me.prVaraJudicial.TabIndex = 5
        Me.prVaraJudicial.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prVaraJudicial.UsarHistorico = False
        Me.prVaraJudicial.Value = Nothing
        Me.prVaraJudicial.ValueCol = 0
        Me.prVaraJudicial.ValueMember = ""
        '
        'txtDataDocumento
        '
        Me.txtDataDocumento.AccessibleRole = Nothing
        Me.txtDataDocumento.AceitaAcentos = True
        Me.txtDataDocumento.AutoCompleteMask = False
        Me.txtDataDocumento.AutoScrollMargin = Nothing
        Me.txtDataDocumento.AutoScrollMinSize = Nothing
        Me.txtDataDocumento.BackgroundImage = Nothing
        Me.txtDataDocumento.BackgroundImageLayout = Nothing
        Me.txtDataDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataDocumento.BorderStyle = Nothing
        Me.txtDataDocumento.CausesValidation = Nothing
        Me.txtDataDocumento.ComMascara = True
        Me.txtDataDocumento.DataMaxima = ""
        Me.txtDataDocumento.DataMinima = ""
        Me.txtDataDocumento.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.txtDataDocumento.ExibeCalendario = False
        Me.txtDataDocumento.HM = "0000"
        Me.txtDataDocumento.HMS = "000000"
        Me.txtDataDocumento.LabelText = "Data Documento: "
        Me.txtDataDocumento.LeftControl = 100
        Me.txtDataDocumento.Location = New System.Drawing.Point(7, 72)
        Me.txtDataDocumento.Mask = "00/00/0000"
        Me.txtDataDocumento.MaxLenght = 0
        Me.txtDataDocumento.MaxLength = 0
        Me.txtDataDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataDocumento.Multiline = False
        Me.txtDataDocumento.Name = "txtDataDocumento"
        Me.txtDataDocumento.NoBorderReadOnly = False
        Me.txtDataDocumento.ReadOnly = False
        Me.txtDataDocumento.ReadOnly_ = False
        Me.txtDataDocumento.SAMD = "00000000"
        Me.txtDataDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataDocumento.SelectedText = ""
        Me.txtDataDocumento.SelectionLength = 0
        Me.txtDataDocumento.SelectionStart = 0
        Me.txtDataDocumento.Size = New System.Drawing.Size(170, 20)
        Me.txtDataDocumento.SomenteMaiusculas = False
        Me.txtDataDocumento.TabelaAceitos = ""
        Me.txtDataDocumento.TabelaNaoAceitos = ""
        Me.txtDataDocumento.TabIndex = 3
        Me.txtDataDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataDocumento.UsarAceitosNaoAceitos = False
        Me.txtDataDocumento.UseWaitCursor = Nothing
        Me.txtDataDocumento.ValorObrigatorio = False
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.AccessibleRole = Nothing
        Me.txtNumeroDocumento.AceitaAcentos = True
        Me.txtNumeroDocumento.AutoCompleteMask = False
        Me.txtNumeroDocumento.AutoScrollMargin = Nothing
        Me.txtNumeroDocumento.AutoScrollMinSize = Nothing
        Me.txtNumeroDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroDocumento.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroDocumento.BackgroundImage = Nothing
        Me.txtNumeroDocumento.BackgroundImageLayout = Nothing
        Me.txtNumeroDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDocumento.BorderStyle = Nothing
        Me.txtNumeroDocumento.CausesValidation = Nothing
        Me.txtNumeroDocumento.ComMascara = False
        Me.txtNumeroDocumento.LabelText = "Nº Documento:"
        Me.txtNumeroDocumento.LeftControl = 100
        Me.txtNumeroDocumento.LimpaQuandoZero = True
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(7, 46)
        Me.txtNumeroDocumento.Mask = ""
        Me.txtNumeroDocumento.MaxLenght = 30
        Me.txtNumeroDocumento.MaxLength = 30
        Me.txtNumeroDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDocumento.Multiline = False
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.NoBorderReadOnly = False
        Me.txtNumeroDocumento.ReadOnly = False
        Me.txtNumeroDocumento.ReadOnly_ = False
        Me.txtNumeroDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDocumento.SelectedText = ""
        Me.txtNumeroDocumento.SelectionLength = 0
        Me.txtNumeroDocumento.SelectionStart = 0
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(452, 20)
        Me.txtNumeroDocumento.SomenteMaiusculas = False
        Me.txtNumeroDocumento.TabelaAceitos = ""
        Me.txtNumeroDocumento.TabelaNaoAceitos = ""
        Me.txtNumeroDocumento.TabIndex = 2
        Me.txtNumeroDocumento.TextValor = 0
        Me.txtNumeroDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroDocumento.UsarAceitosNaoAceitos = False
        Me.txtNumeroDocumento.UseWaitCursor = Nothing
        Me.txtNumeroDocumento.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroDocumento.VlrMaxTamanho = CType(0, Short)
        '
        'prTipoDocumento
        '
        Me.prTipoDocumento.AceitaAcentos = True
        Me.prTipoDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoDocumento.ChaveHistorico = ""
        Me.prTipoDocumento.ColDelim = "|"
        Me.prTipoDocumento.DisplayMember = ""
        Me.prTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoDocumento.LabelText = "Tipo Documento: "
        Me.prTipoDocumento.LeftControl = 100
        Me.prTipoDocumento.ListIndex = -1
        Me.prTipoDocumento.Location = New System.Drawing.Point(8, 19)
        Me.prTipoDocumento.MaxLength = 0
        Me.prTipoDocumento.Name = "prTipoDocumento"
        Me.prTipoDocumento.ReadOnly = False
        Me.prTipoDocumento.ReadOnly_ = False
        Me.prTipoDocumento.SelectedIndex = -1
        Me.prTipoDocumento.SelectedItem = Nothing
        Me.prTipoDocumento.SelectionLength = -1
        Me.prTipoDocumento.SelectionStart = -1
        Me.prTipoDocumento.Size = New System.Drawing.Size(452, 21)
        Me.prTipoDocumento.SomenteMaiusculas = False
        Me.prTipoDocumento.Sorted = False
        Me.prTipoDocumento.TabIndex = 0
        Me.prTipoDocumento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoDocumento.UsarHistorico = False
        Me.prTipoDocumento.Value = Nothing
        Me.prTipoDocumento.ValueCol = 0
        Me.prTipoDocumento.ValueMember = ""
        '
        'tabPena
        '
        Me.tabPena.Controls.Add(Me.ucpPenaJudicial)
        Me.tabPena.Location = New System.Drawing.Point(4, 22)
        Me.tabPena.Name = "tabPena"
        Me.tabPena.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPena.Size = New System.Drawing.Size(584, 418)
        Me.tabPena.TabIndex = 1
        Me.tabPena.Text = "Pena"
        Me.tabPena.UseVisualStyleBackColor = True
        '
        'ucpPenaJudicial
        '
        Me.ucpPenaJudicial.DefaultExigePagto = False
        Me.ucpPenaJudicial.Location = New System.Drawing.Point(7, 7)
        Me.ucpPenaJudicial.Name = "ucpPenaJudicial"
        Me.ucpPenaJudicial.ReadOnly = False
        Me.ucpPenaJudicial.ShowPagamentos = True
        Me.ucpPenaJudicial.Size = New System.Drawing.Size(514, 386)
        Me.ucpPenaJudicial.TabIndex = 0
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'ucAcidenteGrave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabControl)
        Me.Name = "frmAcidenteGrave"
        Me.Size = New System.Drawing.Size(598, 410)
        Me.tabControl.ResumeLayout(False)
        Me.tabDocumentos.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabPena.ResumeLayout(False)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabDocumentos As System.Windows.Forms.TabPage
    Friend WithEvents tabPena As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prTipoDocumento As JalsaRia.prCombo
    Friend WithEvents txtNumeroDocumento As JalsaRia.prTextBox
    Friend WithEvents txtDataDocumento As JalsaRia.prDataHora
    Friend WithEvents prVaraJudicial As JalsaRia.prCombo
    Friend WithEvents txtNumeroProtocolo As JalsaRia.prTextBox
    Friend WithEvents txtNumeroProcesso As JalsaRia.prTextBox
    Friend WithEvents btnNovoVaraJud As JalsaRia.prButton
    Friend WithEvents btnNovoTipoDoc As JalsaRia.prButton
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ucpPenaJudicial As PRILAREN.ucPenaCNH
    Friend WithEvents prTxtDescricao As JalsaRia.prTextBox
    Friend WithEvents cbTipOrgao As JalsaRia.prCombo
End Class
