Imports PRILAREN.General
Imports JalsaRia.UtilNET

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProcessoMigrado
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
        Me.gbFato = New System.Windows.Forms.GroupBox
        Me.prFatoDescricao = New JalsaRia.prTextBox
        Me.prFatoMunicipio = New JalsaRia.prTextBox
        Me.prFatoLocal = New JalsaRia.prTextBox
        Me.prFatoDataHora = New JalsaRia.prTextBox
        Me.prFatoTipo = New JalsaRia.prTextBox
        Me.gbSIP = New System.Windows.Forms.GroupBox
        Me.prSIPOrgao = New JalsaRia.prTextBox
        Me.prSIPAno = New JalsaRia.prTextBox
        Me.prSIPNumeroOcorrencia = New JalsaRia.prTextBox
        Me.gbDocumento = New System.Windows.Forms.GroupBox
        Me.prDocumentoCodigoCID = New JalsaRia.prTextBox
        Me.prDocumentoNroFicha = New JalsaRia.prTextBox
        Me.prDocumentoProntuario = New JalsaRia.prTextBox
        Me.prDocumentoOrigemDocto = New JalsaRia.prTextBox
        Me.prDocumentoNroTermo = New JalsaRia.prTextBox
        Me.prDocumentoNroPre = New JalsaRia.prTextBox
        Me.prDocumentoNroLaudo = New JalsaRia.prTextBox
        Me.prDocumentoNroDocto = New JalsaRia.prTextBox
        Me.gbInfracao = New System.Windows.Forms.GroupBox
        Me.prInfracaoUnidadeMilitar = New JalsaRia.prTextBox
        Me.prInfracaoResponsavel = New JalsaRia.prTextBox
        Me.prInfracaoRegistroPRE = New JalsaRia.prTextBox
        Me.prInfracaoMatricula = New JalsaRia.prTextBox
        Me.prInfracaoOrgaoOAT = New JalsaRia.prTextBox
        Me.prInfracaoMunicipio = New JalsaRia.prTextBox
        Me.prInfracaoLocal = New JalsaRia.prTextBox
        Me.prInfracaoNroAuto = New JalsaRia.prTextBox
        Me.prInfracaoTeorAlcoolico = New JalsaRia.prTextBox
        Me.prInfracaoItem = New JalsaRia.prTextBox
        Me.prInfracaoArtigo = New JalsaRia.prTextBox
        Me.prInfracaoComplementares = New JalsaRia.prTextBox
        Me.prInfracaoLista = New JalsaRia.prTextBox
        Me.PrTextBox5 = New JalsaRia.prTextBox
        Me.prInfracaoMunicipioVeiculo = New JalsaRia.prTextBox
        Me.prInfracaoMarcaVeiculo = New JalsaRia.prTextBox
        Me.prInfracaoUFVeiculo = New JalsaRia.prTextBox
        Me.prInfracaoPlacaVeiculo = New JalsaRia.prTextBox
        Me.gbObservacao = New System.Windows.Forms.GroupBox
        Me.prObservacao = New JalsaRia.prTextBox
        Me.btnRelOcorrPoliciais = New System.Windows.Forms.Button
        Me.gbFato.SuspendLayout()
        Me.gbSIP.SuspendLayout()
        Me.gbDocumento.SuspendLayout()
        Me.gbInfracao.SuspendLayout()
        Me.gbObservacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbFato
        '
        Me.gbFato.Controls.Add(Me.prFatoDescricao)
        Me.gbFato.Controls.Add(Me.prFatoMunicipio)
        Me.gbFato.Controls.Add(Me.prFatoLocal)
        Me.gbFato.Controls.Add(Me.prFatoDataHora)
        Me.gbFato.Controls.Add(Me.prFatoTipo)
        Me.gbFato.Location = New System.Drawing.Point(3, 3)
        Me.gbFato.Name = "gbFato"
        Me.gbFato.Size = New System.Drawing.Size(641, 156)
        Me.gbFato.TabIndex = 0
        Me.gbFato.TabStop = False
        Me.gbFato.Text = "Fato"
        '
        'prFatoDescricao
        '
        Me.prFatoDescricao.AccessibleRole = Nothing
        Me.prFatoDescricao.AceitaAcentos = True
        Me.prFatoDescricao.AutoCompleteMask = False
        Me.prFatoDescricao.AutoScrollMargin = Nothing
        Me.prFatoDescricao.AutoScrollMinSize = Nothing
        Me.prFatoDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFatoDescricao.BackColor = System.Drawing.Color.Transparent
        Me.prFatoDescricao.BackgroundImage = Nothing
        Me.prFatoDescricao.BackgroundImageLayout = Nothing
        Me.prFatoDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFatoDescricao.BorderStyle = Nothing
        Me.prFatoDescricao.CausesValidation = Nothing
        Me.prFatoDescricao.ComMascara = False
        Me.prFatoDescricao.LabelText = "Descrição:"
        Me.prFatoDescricao.LeftControl = 100
        Me.prFatoDescricao.LimpaQuandoZero = True
        Me.prFatoDescricao.Location = New System.Drawing.Point(6, 123)
        Me.prFatoDescricao.Mask = ""
        Me.prFatoDescricao.MaxLenght = 0
        Me.prFatoDescricao.MaxLength = 0
        Me.prFatoDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFatoDescricao.Multiline = False
        Me.prFatoDescricao.Name = "prFatoDescricao"
        Me.prFatoDescricao.NoBorderReadOnly = True
        Me.prFatoDescricao.ReadOnly = True
        Me.prFatoDescricao.ReadOnly_ = True
        Me.prFatoDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFatoDescricao.SelectedText = ""
        Me.prFatoDescricao.SelectionLength = 0
        Me.prFatoDescricao.SelectionStart = 0
        Me.prFatoDescricao.Size = New System.Drawing.Size(629, 20)
        Me.prFatoDescricao.SomenteMaiusculas = False
        Me.prFatoDescricao.TabelaAceitos = ""
        Me.prFatoDescricao.TabelaNaoAceitos = ""
        Me.prFatoDescricao.TabIndex = 4
        Me.prFatoDescricao.TextValor = 0
        Me.prFatoDescricao.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prFatoDescricao.UsarAceitosNaoAceitos = False
        Me.prFatoDescricao.UseWaitCursor = Nothing
        Me.prFatoDescricao.VlrMaxDecimais = CType(0, Short)
        Me.prFatoDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'prFatoMunicipio
        '
        Me.prFatoMunicipio.AccessibleRole = Nothing
        Me.prFatoMunicipio.AceitaAcentos = True
        Me.prFatoMunicipio.AutoCompleteMask = False
        Me.prFatoMunicipio.AutoScrollMargin = Nothing
        Me.prFatoMunicipio.AutoScrollMinSize = Nothing
        Me.prFatoMunicipio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFatoMunicipio.BackColor = System.Drawing.Color.Transparent
        Me.prFatoMunicipio.BackgroundImage = Nothing
        Me.prFatoMunicipio.BackgroundImageLayout = Nothing
        Me.prFatoMunicipio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFatoMunicipio.BorderStyle = Nothing
        Me.prFatoMunicipio.CausesValidation = Nothing
        Me.prFatoMunicipio.ComMascara = False
        Me.prFatoMunicipio.LabelText = "Município:"
        Me.prFatoMunicipio.LeftControl = 100
        Me.prFatoMunicipio.LimpaQuandoZero = True
        Me.prFatoMunicipio.Location = New System.Drawing.Point(6, 97)
        Me.prFatoMunicipio.Mask = ""
        Me.prFatoMunicipio.MaxLenght = 0
        Me.prFatoMunicipio.MaxLength = 0
        Me.prFatoMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFatoMunicipio.Multiline = False
        Me.prFatoMunicipio.Name = "prFatoMunicipio"
        Me.prFatoMunicipio.NoBorderReadOnly = True
        Me.prFatoMunicipio.ReadOnly = True
        Me.prFatoMunicipio.ReadOnly_ = True
        Me.prFatoMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFatoMunicipio.SelectedText = ""
        Me.prFatoMunicipio.SelectionLength = 0
        Me.prFatoMunicipio.SelectionStart = 0
        Me.prFatoMunicipio.Size = New System.Drawing.Size(629, 20)
        Me.prFatoMunicipio.SomenteMaiusculas = False
        Me.prFatoMunicipio.TabelaAceitos = ""
        Me.prFatoMunicipio.TabelaNaoAceitos = ""
        Me.prFatoMunicipio.TabIndex = 3
        Me.prFatoMunicipio.TextValor = 0
        Me.prFatoMunicipio.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prFatoMunicipio.UsarAceitosNaoAceitos = False
        Me.prFatoMunicipio.UseWaitCursor = Nothing
        Me.prFatoMunicipio.VlrMaxDecimais = CType(0, Short)
        Me.prFatoMunicipio.VlrMaxTamanho = CType(0, Short)
        '
        'prFatoLocal
        '
        Me.prFatoLocal.AccessibleRole = Nothing
        Me.prFatoLocal.AceitaAcentos = True
        Me.prFatoLocal.AutoCompleteMask = False
        Me.prFatoLocal.AutoScrollMargin = Nothing
        Me.prFatoLocal.AutoScrollMinSize = Nothing
        Me.prFatoLocal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFatoLocal.BackColor = System.Drawing.Color.Transparent
        Me.prFatoLocal.BackgroundImage = Nothing
        Me.prFatoLocal.BackgroundImageLayout = Nothing
        Me.prFatoLocal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFatoLocal.BorderStyle = Nothing
        Me.prFatoLocal.CausesValidation = Nothing
        Me.prFatoLocal.ComMascara = False
        Me.prFatoLocal.LabelText = "Local:"
        Me.prFatoLocal.LeftControl = 100
        Me.prFatoLocal.LimpaQuandoZero = True
        Me.prFatoLocal.Location = New System.Drawing.Point(6, 71)
        Me.prFatoLocal.Mask = ""
        Me.prFatoLocal.MaxLenght = 0
        Me.prFatoLocal.MaxLength = 0
        Me.prFatoLocal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFatoLocal.Multiline = False
        Me.prFatoLocal.Name = "prFatoLocal"
        Me.prFatoLocal.NoBorderReadOnly = True
        Me.prFatoLocal.ReadOnly = True
        Me.prFatoLocal.ReadOnly_ = True
        Me.prFatoLocal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFatoLocal.SelectedText = ""
        Me.prFatoLocal.SelectionLength = 0
        Me.prFatoLocal.SelectionStart = 0
        Me.prFatoLocal.Size = New System.Drawing.Size(629, 20)
        Me.prFatoLocal.SomenteMaiusculas = False
        Me.prFatoLocal.TabelaAceitos = ""
        Me.prFatoLocal.TabelaNaoAceitos = ""
        Me.prFatoLocal.TabIndex = 2
        Me.prFatoLocal.TextValor = 0
        Me.prFatoLocal.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prFatoLocal.UsarAceitosNaoAceitos = False
        Me.prFatoLocal.UseWaitCursor = Nothing
        Me.prFatoLocal.VlrMaxDecimais = CType(0, Short)
        Me.prFatoLocal.VlrMaxTamanho = CType(0, Short)
        '
        'prFatoDataHora
        '
        Me.prFatoDataHora.AccessibleRole = Nothing
        Me.prFatoDataHora.AceitaAcentos = True
        Me.prFatoDataHora.AutoCompleteMask = False
        Me.prFatoDataHora.AutoScrollMargin = Nothing
        Me.prFatoDataHora.AutoScrollMinSize = Nothing
        Me.prFatoDataHora.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFatoDataHora.BackColor = System.Drawing.Color.Transparent
        Me.prFatoDataHora.BackgroundImage = Nothing
        Me.prFatoDataHora.BackgroundImageLayout = Nothing
        Me.prFatoDataHora.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFatoDataHora.BorderStyle = Nothing
        Me.prFatoDataHora.CausesValidation = Nothing
        Me.prFatoDataHora.ComMascara = False
        Me.prFatoDataHora.LabelText = "Data / Hora:"
        Me.prFatoDataHora.LeftControl = 100
        Me.prFatoDataHora.LimpaQuandoZero = True
        Me.prFatoDataHora.Location = New System.Drawing.Point(6, 45)
        Me.prFatoDataHora.Mask = ""
        Me.prFatoDataHora.MaxLenght = 0
        Me.prFatoDataHora.MaxLength = 0
        Me.prFatoDataHora.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFatoDataHora.Multiline = False
        Me.prFatoDataHora.Name = "prFatoDataHora"
        Me.prFatoDataHora.NoBorderReadOnly = True
        Me.prFatoDataHora.ReadOnly = True
        Me.prFatoDataHora.ReadOnly_ = True
        Me.prFatoDataHora.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFatoDataHora.SelectedText = ""
        Me.prFatoDataHora.SelectionLength = 0
        Me.prFatoDataHora.SelectionStart = 0
        Me.prFatoDataHora.Size = New System.Drawing.Size(629, 20)
        Me.prFatoDataHora.SomenteMaiusculas = False
        Me.prFatoDataHora.TabelaAceitos = ""
        Me.prFatoDataHora.TabelaNaoAceitos = ""
        Me.prFatoDataHora.TabIndex = 1
        Me.prFatoDataHora.TextValor = 0
        Me.prFatoDataHora.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prFatoDataHora.UsarAceitosNaoAceitos = False
        Me.prFatoDataHora.UseWaitCursor = Nothing
        Me.prFatoDataHora.VlrMaxDecimais = CType(0, Short)
        Me.prFatoDataHora.VlrMaxTamanho = CType(0, Short)
        '
        'prFatoTipo
        '
        Me.prFatoTipo.AccessibleRole = Nothing
        Me.prFatoTipo.AceitaAcentos = True
        Me.prFatoTipo.AutoCompleteMask = False
        Me.prFatoTipo.AutoScrollMargin = Nothing
        Me.prFatoTipo.AutoScrollMinSize = Nothing
        Me.prFatoTipo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFatoTipo.BackColor = System.Drawing.Color.Transparent
        Me.prFatoTipo.BackgroundImage = Nothing
        Me.prFatoTipo.BackgroundImageLayout = Nothing
        Me.prFatoTipo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFatoTipo.BorderStyle = Nothing
        Me.prFatoTipo.CausesValidation = Nothing
        Me.prFatoTipo.ComMascara = False
        Me.prFatoTipo.LabelText = "Fato:"
        Me.prFatoTipo.LeftControl = 100
        Me.prFatoTipo.LimpaQuandoZero = True
        Me.prFatoTipo.Location = New System.Drawing.Point(6, 19)
        Me.prFatoTipo.Mask = ""
        Me.prFatoTipo.MaxLenght = 0
        Me.prFatoTipo.MaxLength = 0
        Me.prFatoTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFatoTipo.Multiline = False
        Me.prFatoTipo.Name = "prFatoTipo"
        Me.prFatoTipo.NoBorderReadOnly = True
        Me.prFatoTipo.ReadOnly = True
        Me.prFatoTipo.ReadOnly_ = True
        Me.prFatoTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFatoTipo.SelectedText = ""
        Me.prFatoTipo.SelectionLength = 0
        Me.prFatoTipo.SelectionStart = 0
        Me.prFatoTipo.Size = New System.Drawing.Size(629, 20)
        Me.prFatoTipo.SomenteMaiusculas = False
        Me.prFatoTipo.TabelaAceitos = ""
        Me.prFatoTipo.TabelaNaoAceitos = ""
        Me.prFatoTipo.TabIndex = 0
        Me.prFatoTipo.TextValor = 0
        Me.prFatoTipo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prFatoTipo.UsarAceitosNaoAceitos = False
        Me.prFatoTipo.UseWaitCursor = Nothing
        Me.prFatoTipo.VlrMaxDecimais = CType(0, Short)
        Me.prFatoTipo.VlrMaxTamanho = CType(0, Short)
        '
        'gbSIP
        '
        Me.gbSIP.Controls.Add(Me.prSIPOrgao)
        Me.gbSIP.Controls.Add(Me.prSIPAno)
        Me.gbSIP.Controls.Add(Me.prSIPNumeroOcorrencia)
        Me.gbSIP.Location = New System.Drawing.Point(3, 165)
        Me.gbSIP.Name = "gbSIP"
        Me.gbSIP.Size = New System.Drawing.Size(641, 104)
        Me.gbSIP.TabIndex = 1
        Me.gbSIP.TabStop = False
        Me.gbSIP.Text = "SIP - Sistema de Informações Policiais"
        '
        'prSIPOrgao
        '
        Me.prSIPOrgao.AccessibleRole = Nothing
        Me.prSIPOrgao.AceitaAcentos = True
        Me.prSIPOrgao.AutoCompleteMask = False
        Me.prSIPOrgao.AutoScrollMargin = Nothing
        Me.prSIPOrgao.AutoScrollMinSize = Nothing
        Me.prSIPOrgao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSIPOrgao.BackColor = System.Drawing.Color.Transparent
        Me.prSIPOrgao.BackgroundImage = Nothing
        Me.prSIPOrgao.BackgroundImageLayout = Nothing
        Me.prSIPOrgao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSIPOrgao.BorderStyle = Nothing
        Me.prSIPOrgao.CausesValidation = Nothing
        Me.prSIPOrgao.ComMascara = False
        Me.prSIPOrgao.LabelText = "Órgão:"
        Me.prSIPOrgao.LeftControl = 120
        Me.prSIPOrgao.LimpaQuandoZero = True
        Me.prSIPOrgao.Location = New System.Drawing.Point(6, 71)
        Me.prSIPOrgao.Mask = ""
        Me.prSIPOrgao.MaxLenght = 0
        Me.prSIPOrgao.MaxLength = 0
        Me.prSIPOrgao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSIPOrgao.Multiline = False
        Me.prSIPOrgao.Name = "prSIPOrgao"
        Me.prSIPOrgao.NoBorderReadOnly = True
        Me.prSIPOrgao.ReadOnly = True
        Me.prSIPOrgao.ReadOnly_ = True
        Me.prSIPOrgao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSIPOrgao.SelectedText = ""
        Me.prSIPOrgao.SelectionLength = 0
        Me.prSIPOrgao.SelectionStart = 0
        Me.prSIPOrgao.Size = New System.Drawing.Size(629, 20)
        Me.prSIPOrgao.SomenteMaiusculas = False
        Me.prSIPOrgao.TabelaAceitos = ""
        Me.prSIPOrgao.TabelaNaoAceitos = ""
        Me.prSIPOrgao.TabIndex = 7
        Me.prSIPOrgao.TextValor = 0
        Me.prSIPOrgao.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prSIPOrgao.UsarAceitosNaoAceitos = False
        Me.prSIPOrgao.UseWaitCursor = Nothing
        Me.prSIPOrgao.VlrMaxDecimais = CType(0, Short)
        Me.prSIPOrgao.VlrMaxTamanho = CType(0, Short)
        '
        'prSIPAno
        '
        Me.prSIPAno.AccessibleRole = Nothing
        Me.prSIPAno.AceitaAcentos = True
        Me.prSIPAno.AutoCompleteMask = False
        Me.prSIPAno.AutoScrollMargin = Nothing
        Me.prSIPAno.AutoScrollMinSize = Nothing
        Me.prSIPAno.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSIPAno.BackColor = System.Drawing.Color.Transparent
        Me.prSIPAno.BackgroundImage = Nothing
        Me.prSIPAno.BackgroundImageLayout = Nothing
        Me.prSIPAno.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSIPAno.BorderStyle = Nothing
        Me.prSIPAno.CausesValidation = Nothing
        Me.prSIPAno.ComMascara = False
        Me.prSIPAno.LabelText = "Ano:"
        Me.prSIPAno.LeftControl = 120
        Me.prSIPAno.LimpaQuandoZero = True
        Me.prSIPAno.Location = New System.Drawing.Point(6, 19)
        Me.prSIPAno.Mask = ""
        Me.prSIPAno.MaxLenght = 0
        Me.prSIPAno.MaxLength = 0
        Me.prSIPAno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSIPAno.Multiline = False
        Me.prSIPAno.Name = "prSIPAno"
        Me.prSIPAno.NoBorderReadOnly = True
        Me.prSIPAno.ReadOnly = True
        Me.prSIPAno.ReadOnly_ = True
        Me.prSIPAno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSIPAno.SelectedText = ""
        Me.prSIPAno.SelectionLength = 0
        Me.prSIPAno.SelectionStart = 0
        Me.prSIPAno.Size = New System.Drawing.Size(629, 20)
        Me.prSIPAno.SomenteMaiusculas = False
        Me.prSIPAno.TabelaAceitos = ""
        Me.prSIPAno.TabelaNaoAceitos = ""
        Me.prSIPAno.TabIndex = 6
        Me.prSIPAno.TextValor = 0
        Me.prSIPAno.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prSIPAno.UsarAceitosNaoAceitos = False
        Me.prSIPAno.UseWaitCursor = Nothing
        Me.prSIPAno.VlrMaxDecimais = CType(0, Short)
        Me.prSIPAno.VlrMaxTamanho = CType(0, Short)
        '
        'prSIPNumeroOcorrencia
        '
        Me.prSIPNumeroOcorrencia.AccessibleRole = Nothing
        Me.prSIPNumeroOcorrencia.AceitaAcentos = True
        Me.prSIPNumeroOcorrencia.AutoCompleteMask = False
        Me.prSIPNumeroOcorrencia.AutoScrollMargin = Nothing
        Me.prSIPNumeroOcorrencia.AutoScrollMinSize = Nothing
        Me.prSIPNumeroOcorrencia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSIPNumeroOcorrencia.BackColor = System.Drawing.Color.Transparent
        Me.prSIPNumeroOcorrencia.BackgroundImage = Nothing
        Me.prSIPNumeroOcorrencia.BackgroundImageLayout = Nothing
        Me.prSIPNumeroOcorrencia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSIPNumeroOcorrencia.BorderStyle = Nothing
        Me.prSIPNumeroOcorrencia.CausesValidation = Nothing
        Me.prSIPNumeroOcorrencia.ComMascara = False
        Me.prSIPNumeroOcorrencia.LabelText = "Número da Ocorrência:"
        Me.prSIPNumeroOcorrencia.LeftControl = 120
        Me.prSIPNumeroOcorrencia.LimpaQuandoZero = True
        Me.prSIPNumeroOcorrencia.Location = New System.Drawing.Point(6, 45)
        Me.prSIPNumeroOcorrencia.Mask = ""
        Me.prSIPNumeroOcorrencia.MaxLenght = 0
        Me.prSIPNumeroOcorrencia.MaxLength = 0
        Me.prSIPNumeroOcorrencia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSIPNumeroOcorrencia.Multiline = False
        Me.prSIPNumeroOcorrencia.Name = "prSIPNumeroOcorrencia"
        Me.prSIPNumeroOcorrencia.NoBorderReadOnly = True
        Me.prSIPNumeroOcorrencia.ReadOnly = True
        Me.prSIPNumeroOcorrencia.ReadOnly_ = True
        Me.prSIPNumeroOcorrencia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSIPNumeroOcorrencia.SelectedText = ""
        Me.prSIPNumeroOcorrencia.SelectionLength = 0
        Me.prSIPNumeroOcorrencia.SelectionStart = 0
        Me.prSIPNumeroOcorrencia.Size = New System.Drawing.Size(629, 20)
        Me.prSIPNumeroOcorrencia.SomenteMaiusculas = False
        Me.prSIPNumeroOcorrencia.TabelaAceitos = ""
        Me.prSIPNumeroOcorrencia.TabelaNaoAceitos = ""
        Me.prSIPNumeroOcorrencia.TabIndex = 5
        Me.prSIPNumeroOcorrencia.TextValor = 0
        Me.prSIPNumeroOcorrencia.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prSIPNumeroOcorrencia.UsarAceitosNaoAceitos = False
        Me.prSIPNumeroOcorrencia.UseWaitCursor = Nothing
        Me.prSIPNumeroOcorrencia.VlrMaxDecimais = CType(0, Short)
        Me.prSIPNumeroOcorrencia.VlrMaxTamanho = CType(0, Short)
        '
        'gbDocumento
        '
        Me.gbDocumento.Controls.Add(Me.prDocumentoCodigoCID)
        Me.gbDocumento.Controls.Add(Me.prDocumentoNroFicha)
        Me.gbDocumento.Controls.Add(Me.prDocumentoProntuario)
        Me.gbDocumento.Controls.Add(Me.prDocumentoOrigemDocto)
        Me.gbDocumento.Controls.Add(Me.prDocumentoNroTermo)
        Me.gbDocumento.Controls.Add(Me.prDocumentoNroPre)
        Me.gbDocumento.Controls.Add(Me.prDocumentoNroLaudo)
        Me.gbDocumento.Controls.Add(Me.prDocumentoNroDocto)
        Me.gbDocumento.Location = New System.Drawing.Point(3, 275)
        Me.gbDocumento.Name = "gbDocumento"
        Me.gbDocumento.Size = New System.Drawing.Size(641, 234)
        Me.gbDocumento.TabIndex = 2
        Me.gbDocumento.TabStop = False
        Me.gbDocumento.Text = "Documento"
        '
        'prDocumentoCodigoCID
        '
        Me.prDocumentoCodigoCID.AccessibleRole = Nothing
        Me.prDocumentoCodigoCID.AceitaAcentos = True
        Me.prDocumentoCodigoCID.AutoCompleteMask = False
        Me.prDocumentoCodigoCID.AutoScrollMargin = Nothing
        Me.prDocumentoCodigoCID.AutoScrollMinSize = Nothing
        Me.prDocumentoCodigoCID.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoCodigoCID.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoCodigoCID.BackgroundImage = Nothing
        Me.prDocumentoCodigoCID.BackgroundImageLayout = Nothing
        Me.prDocumentoCodigoCID.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoCodigoCID.BorderStyle = Nothing
        Me.prDocumentoCodigoCID.CausesValidation = Nothing
        Me.prDocumentoCodigoCID.ComMascara = False
        Me.prDocumentoCodigoCID.LabelText = "Código do CID:"
        Me.prDocumentoCodigoCID.LeftControl = 100
        Me.prDocumentoCodigoCID.LimpaQuandoZero = True
        Me.prDocumentoCodigoCID.Location = New System.Drawing.Point(6, 201)
        Me.prDocumentoCodigoCID.Mask = ""
        Me.prDocumentoCodigoCID.MaxLenght = 0
        Me.prDocumentoCodigoCID.MaxLength = 0
        Me.prDocumentoCodigoCID.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoCodigoCID.Multiline = False
        Me.prDocumentoCodigoCID.Name = "prDocumentoCodigoCID"
        Me.prDocumentoCodigoCID.NoBorderReadOnly = True
        Me.prDocumentoCodigoCID.ReadOnly = True
        Me.prDocumentoCodigoCID.ReadOnly_ = True
        Me.prDocumentoCodigoCID.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoCodigoCID.SelectedText = ""
        Me.prDocumentoCodigoCID.SelectionLength = 0
        Me.prDocumentoCodigoCID.SelectionStart = 0
        Me.prDocumentoCodigoCID.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoCodigoCID.SomenteMaiusculas = False
        Me.prDocumentoCodigoCID.TabelaAceitos = ""
        Me.prDocumentoCodigoCID.TabelaNaoAceitos = ""
        Me.prDocumentoCodigoCID.TabIndex = 14
        Me.prDocumentoCodigoCID.TextValor = 0
        Me.prDocumentoCodigoCID.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoCodigoCID.UsarAceitosNaoAceitos = False
        Me.prDocumentoCodigoCID.UseWaitCursor = Nothing
        Me.prDocumentoCodigoCID.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoCodigoCID.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoNroFicha
        '
        Me.prDocumentoNroFicha.AccessibleRole = Nothing
        Me.prDocumentoNroFicha.AceitaAcentos = True
        Me.prDocumentoNroFicha.AutoCompleteMask = False
        Me.prDocumentoNroFicha.AutoScrollMargin = Nothing
        Me.prDocumentoNroFicha.AutoScrollMinSize = Nothing
        Me.prDocumentoNroFicha.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoNroFicha.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoNroFicha.BackgroundImage = Nothing
        Me.prDocumentoNroFicha.BackgroundImageLayout = Nothing
        Me.prDocumentoNroFicha.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoNroFicha.BorderStyle = Nothing
        Me.prDocumentoNroFicha.CausesValidation = Nothing
        Me.prDocumentoNroFicha.ComMascara = False
        Me.prDocumentoNroFicha.LabelText = "Número da Ficha:"
        Me.prDocumentoNroFicha.LeftControl = 100
        Me.prDocumentoNroFicha.LimpaQuandoZero = True
        Me.prDocumentoNroFicha.Location = New System.Drawing.Point(6, 175)
        Me.prDocumentoNroFicha.Mask = ""
        Me.prDocumentoNroFicha.MaxLenght = 0
        Me.prDocumentoNroFicha.MaxLength = 0
        Me.prDocumentoNroFicha.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoNroFicha.Multiline = False
        Me.prDocumentoNroFicha.Name = "prDocumentoNroFicha"
        Me.prDocumentoNroFicha.NoBorderReadOnly = True
        Me.prDocumentoNroFicha.ReadOnly = True
        Me.prDocumentoNroFicha.ReadOnly_ = True
        Me.prDocumentoNroFicha.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoNroFicha.SelectedText = ""
        Me.prDocumentoNroFicha.SelectionLength = 0
        Me.prDocumentoNroFicha.SelectionStart = 0
        Me.prDocumentoNroFicha.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoNroFicha.SomenteMaiusculas = False
        Me.prDocumentoNroFicha.TabelaAceitos = ""
        Me.prDocumentoNroFicha.TabelaNaoAceitos = ""
        Me.prDocumentoNroFicha.TabIndex = 13
        Me.prDocumentoNroFicha.TextValor = 0
        Me.prDocumentoNroFicha.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoNroFicha.UsarAceitosNaoAceitos = False
        Me.prDocumentoNroFicha.UseWaitCursor = Nothing
        Me.prDocumentoNroFicha.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoNroFicha.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoProntuario
        '
        Me.prDocumentoProntuario.AccessibleRole = Nothing
        Me.prDocumentoProntuario.AceitaAcentos = True
        Me.prDocumentoProntuario.AutoCompleteMask = False
        Me.prDocumentoProntuario.AutoScrollMargin = Nothing
        Me.prDocumentoProntuario.AutoScrollMinSize = Nothing
        Me.prDocumentoProntuario.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoProntuario.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoProntuario.BackgroundImage = Nothing
        Me.prDocumentoProntuario.BackgroundImageLayout = Nothing
        Me.prDocumentoProntuario.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoProntuario.BorderStyle = Nothing
        Me.prDocumentoProntuario.CausesValidation = Nothing
        Me.prDocumentoProntuario.ComMascara = False
        Me.prDocumentoProntuario.LabelText = "Prontuário:"
        Me.prDocumentoProntuario.LeftControl = 100
        Me.prDocumentoProntuario.LimpaQuandoZero = True
        Me.prDocumentoProntuario.Location = New System.Drawing.Point(6, 149)
        Me.prDocumentoProntuario.Mask = ""
        Me.prDocumentoProntuario.MaxLenght = 0
        Me.prDocumentoProntuario.MaxLength = 0
        Me.prDocumentoProntuario.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoProntuario.Multiline = False
        Me.prDocumentoProntuario.Name = "prDocumentoProntuario"
        Me.prDocumentoProntuario.NoBorderReadOnly = True
        Me.prDocumentoProntuario.ReadOnly = True
        Me.prDocumentoProntuario.ReadOnly_ = True
        Me.prDocumentoProntuario.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoProntuario.SelectedText = ""
        Me.prDocumentoProntuario.SelectionLength = 0
        Me.prDocumentoProntuario.SelectionStart = 0
        Me.prDocumentoProntuario.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoProntuario.SomenteMaiusculas = False
        Me.prDocumentoProntuario.TabelaAceitos = ""
        Me.prDocumentoProntuario.TabelaNaoAceitos = ""
        Me.prDocumentoProntuario.TabIndex = 12
        Me.prDocumentoProntuario.TextValor = 0
        Me.prDocumentoProntuario.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoProntuario.UsarAceitosNaoAceitos = False
        Me.prDocumentoProntuario.UseWaitCursor = Nothing
        Me.prDocumentoProntuario.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoProntuario.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoOrigemDocto
        '
        Me.prDocumentoOrigemDocto.AccessibleRole = Nothing
        Me.prDocumentoOrigemDocto.AceitaAcentos = True
        Me.prDocumentoOrigemDocto.AutoCompleteMask = False
        Me.prDocumentoOrigemDocto.AutoScrollMargin = Nothing
        Me.prDocumentoOrigemDocto.AutoScrollMinSize = Nothing
        Me.prDocumentoOrigemDocto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoOrigemDocto.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoOrigemDocto.BackgroundImage = Nothing
        Me.prDocumentoOrigemDocto.BackgroundImageLayout = Nothing
        Me.prDocumentoOrigemDocto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoOrigemDocto.BorderStyle = Nothing
        Me.prDocumentoOrigemDocto.CausesValidation = Nothing
        Me.prDocumentoOrigemDocto.ComMascara = False
        Me.prDocumentoOrigemDocto.LabelText = "Origem:"
        Me.prDocumentoOrigemDocto.LeftControl = 100
        Me.prDocumentoOrigemDocto.LimpaQuandoZero = True
        Me.prDocumentoOrigemDocto.Location = New System.Drawing.Point(6, 123)
        Me.prDocumentoOrigemDocto.Mask = ""
        Me.prDocumentoOrigemDocto.MaxLenght = 0
        Me.prDocumentoOrigemDocto.MaxLength = 0
        Me.prDocumentoOrigemDocto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoOrigemDocto.Multiline = False
        Me.prDocumentoOrigemDocto.Name = "prDocumentoOrigemDocto"
        Me.prDocumentoOrigemDocto.NoBorderReadOnly = True
        Me.prDocumentoOrigemDocto.ReadOnly = True
        Me.prDocumentoOrigemDocto.ReadOnly_ = True
        Me.prDocumentoOrigemDocto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoOrigemDocto.SelectedText = ""
        Me.prDocumentoOrigemDocto.SelectionLength = 0
        Me.prDocumentoOrigemDocto.SelectionStart = 0
        Me.prDocumentoOrigemDocto.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoOrigemDocto.SomenteMaiusculas = False
        Me.prDocumentoOrigemDocto.TabelaAceitos = ""
        Me.prDocumentoOrigemDocto.TabelaNaoAceitos = ""
        Me.prDocumentoOrigemDocto.TabIndex = 11
        Me.prDocumentoOrigemDocto.TextValor = 0
        Me.prDocumentoOrigemDocto.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoOrigemDocto.UsarAceitosNaoAceitos = False
        Me.prDocumentoOrigemDocto.UseWaitCursor = Nothing
        Me.prDocumentoOrigemDocto.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoOrigemDocto.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoNroTermo
        '
        Me.prDocumentoNroTermo.AccessibleRole = Nothing
        Me.prDocumentoNroTermo.AceitaAcentos = True
        Me.prDocumentoNroTermo.AutoCompleteMask = False
        Me.prDocumentoNroTermo.AutoScrollMargin = Nothing
        Me.prDocumentoNroTermo.AutoScrollMinSize = Nothing
        Me.prDocumentoNroTermo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoNroTermo.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoNroTermo.BackgroundImage = Nothing
        Me.prDocumentoNroTermo.BackgroundImageLayout = Nothing
        Me.prDocumentoNroTermo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoNroTermo.BorderStyle = Nothing
        Me.prDocumentoNroTermo.CausesValidation = Nothing
        Me.prDocumentoNroTermo.ComMascara = False
        Me.prDocumentoNroTermo.LabelText = "Número do Termo:"
        Me.prDocumentoNroTermo.LeftControl = 100
        Me.prDocumentoNroTermo.LimpaQuandoZero = True
        Me.prDocumentoNroTermo.Location = New System.Drawing.Point(6, 97)
        Me.prDocumentoNroTermo.Mask = ""
        Me.prDocumentoNroTermo.MaxLenght = 0
        Me.prDocumentoNroTermo.MaxLength = 0
        Me.prDocumentoNroTermo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoNroTermo.Multiline = False
        Me.prDocumentoNroTermo.Name = "prDocumentoNroTermo"
        Me.prDocumentoNroTermo.NoBorderReadOnly = True
        Me.prDocumentoNroTermo.ReadOnly = True
        Me.prDocumentoNroTermo.ReadOnly_ = True
        Me.prDocumentoNroTermo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoNroTermo.SelectedText = ""
        Me.prDocumentoNroTermo.SelectionLength = 0
        Me.prDocumentoNroTermo.SelectionStart = 0
        Me.prDocumentoNroTermo.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoNroTermo.SomenteMaiusculas = False
        Me.prDocumentoNroTermo.TabelaAceitos = ""
        Me.prDocumentoNroTermo.TabelaNaoAceitos = ""
        Me.prDocumentoNroTermo.TabIndex = 10
        Me.prDocumentoNroTermo.TextValor = 0
        Me.prDocumentoNroTermo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoNroTermo.UsarAceitosNaoAceitos = False
        Me.prDocumentoNroTermo.UseWaitCursor = Nothing
        Me.prDocumentoNroTermo.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoNroTermo.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoNroPre
        '
        Me.prDocumentoNroPre.AccessibleRole = Nothing
        Me.prDocumentoNroPre.AceitaAcentos = True
        Me.prDocumentoNroPre.AutoCompleteMask = False
        Me.prDocumentoNroPre.AutoScrollMargin = Nothing
        Me.prDocumentoNroPre.AutoScrollMinSize = Nothing
        Me.prDocumentoNroPre.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoNroPre.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoNroPre.BackgroundImage = Nothing
        Me.prDocumentoNroPre.BackgroundImageLayout = Nothing
        Me.prDocumentoNroPre.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoNroPre.BorderStyle = Nothing
        Me.prDocumentoNroPre.CausesValidation = Nothing
        Me.prDocumentoNroPre.ComMascara = False
        Me.prDocumentoNroPre.LabelText = "Número:"
        Me.prDocumentoNroPre.LeftControl = 100
        Me.prDocumentoNroPre.LimpaQuandoZero = True
        Me.prDocumentoNroPre.Location = New System.Drawing.Point(6, 71)
        Me.prDocumentoNroPre.Mask = ""
        Me.prDocumentoNroPre.MaxLenght = 0
        Me.prDocumentoNroPre.MaxLength = 0
        Me.prDocumentoNroPre.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoNroPre.Multiline = False
        Me.prDocumentoNroPre.Name = "prDocumentoNroPre"
        Me.prDocumentoNroPre.NoBorderReadOnly = True
        Me.prDocumentoNroPre.ReadOnly = True
        Me.prDocumentoNroPre.ReadOnly_ = True
        Me.prDocumentoNroPre.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoNroPre.SelectedText = ""
        Me.prDocumentoNroPre.SelectionLength = 0
        Me.prDocumentoNroPre.SelectionStart = 0
        Me.prDocumentoNroPre.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoNroPre.SomenteMaiusculas = False
        Me.prDocumentoNroPre.TabelaAceitos = ""
        Me.prDocumentoNroPre.TabelaNaoAceitos = ""
        Me.prDocumentoNroPre.TabIndex = 9
        Me.prDocumentoNroPre.TextValor = 0
        Me.prDocumentoNroPre.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoNroPre.UsarAceitosNaoAceitos = False
        Me.prDocumentoNroPre.UseWaitCursor = Nothing
        Me.prDocumentoNroPre.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoNroPre.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoNroLaudo
        '
        Me.prDocumentoNroLaudo.AccessibleRole = Nothing
        Me.prDocumentoNroLaudo.AceitaAcentos = True
        Me.prDocumentoNroLaudo.AutoCompleteMask = False
        Me.prDocumentoNroLaudo.AutoScrollMargin = Nothing
        Me.prDocumentoNroLaudo.AutoScrollMinSize = Nothing
        Me.prDocumentoNroLaudo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoNroLaudo.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoNroLaudo.BackgroundImage = Nothing
        Me.prDocumentoNroLaudo.BackgroundImageLayout = Nothing
        Me.prDocumentoNroLaudo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoNroLaudo.BorderStyle = Nothing
        Me.prDocumentoNroLaudo.CausesValidation = Nothing
        Me.prDocumentoNroLaudo.ComMascara = False
        Me.prDocumentoNroLaudo.LabelText = "Número do Laudo:"
        Me.prDocumentoNroLaudo.LeftControl = 100
        Me.prDocumentoNroLaudo.LimpaQuandoZero = True
        Me.prDocumentoNroLaudo.Location = New System.Drawing.Point(6, 45)
        Me.prDocumentoNroLaudo.Mask = ""
        Me.prDocumentoNroLaudo.MaxLenght = 0
        Me.prDocumentoNroLaudo.MaxLength = 0
        Me.prDocumentoNroLaudo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoNroLaudo.Multiline = False
        Me.prDocumentoNroLaudo.Name = "prDocumentoNroLaudo"
        Me.prDocumentoNroLaudo.NoBorderReadOnly = True
        Me.prDocumentoNroLaudo.ReadOnly = True
        Me.prDocumentoNroLaudo.ReadOnly_ = True
        Me.prDocumentoNroLaudo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoNroLaudo.SelectedText = ""
        Me.prDocumentoNroLaudo.SelectionLength = 0
        Me.prDocumentoNroLaudo.SelectionStart = 0
        Me.prDocumentoNroLaudo.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoNroLaudo.SomenteMaiusculas = False
        Me.prDocumentoNroLaudo.TabelaAceitos = ""
        Me.prDocumentoNroLaudo.TabelaNaoAceitos = ""
        Me.prDocumentoNroLaudo.TabIndex = 8
        Me.prDocumentoNroLaudo.TextValor = 0
        Me.prDocumentoNroLaudo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoNroLaudo.UsarAceitosNaoAceitos = False
        Me.prDocumentoNroLaudo.UseWaitCursor = Nothing
        Me.prDocumentoNroLaudo.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoNroLaudo.VlrMaxTamanho = CType(0, Short)
        '
        'prDocumentoNroDocto
        '
        Me.prDocumentoNroDocto.AccessibleRole = Nothing
        Me.prDocumentoNroDocto.AceitaAcentos = True
        Me.prDocumentoNroDocto.AutoCompleteMask = False
        Me.prDocumentoNroDocto.AutoScrollMargin = Nothing
        Me.prDocumentoNroDocto.AutoScrollMinSize = Nothing
        Me.prDocumentoNroDocto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDocumentoNroDocto.BackColor = System.Drawing.Color.Transparent
        Me.prDocumentoNroDocto.BackgroundImage = Nothing
        Me.prDocumentoNroDocto.BackgroundImageLayout = Nothing
        Me.prDocumentoNroDocto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoNroDocto.BorderStyle = Nothing
        Me.prDocumentoNroDocto.CausesValidation = Nothing
        Me.prDocumentoNroDocto.ComMascara = False
        Me.prDocumentoNroDocto.LabelText = "Número:"
        Me.prDocumentoNroDocto.LeftControl = 100
        Me.prDocumentoNroDocto.LimpaQuandoZero = True
        Me.prDocumentoNroDocto.Location = New System.Drawing.Point(6, 19)
        Me.prDocumentoNroDocto.Mask = ""
        Me.prDocumentoNroDocto.MaxLenght = 0
        Me.prDocumentoNroDocto.MaxLength = 0
        Me.prDocumentoNroDocto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDocumentoNroDocto.Multiline = False
        Me.prDocumentoNroDocto.Name = "prDocumentoNroDocto"
        Me.prDocumentoNroDocto.NoBorderReadOnly = True
        Me.prDocumentoNroDocto.ReadOnly = True
        Me.prDocumentoNroDocto.ReadOnly_ = True
        Me.prDocumentoNroDocto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoNroDocto.SelectedText = ""
        Me.prDocumentoNroDocto.SelectionLength = 0
        Me.prDocumentoNroDocto.SelectionStart = 0
        Me.prDocumentoNroDocto.Size = New System.Drawing.Size(629, 20)
        Me.prDocumentoNroDocto.SomenteMaiusculas = False
        Me.prDocumentoNroDocto.TabelaAceitos = ""
        Me.prDocumentoNroDocto.TabelaNaoAceitos = ""
        Me.prDocumentoNroDocto.TabIndex = 7
        Me.prDocumentoNroDocto.TextValor = 0
        Me.prDocumentoNroDocto.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDocumentoNroDocto.UsarAceitosNaoAceitos = False
        Me.prDocumentoNroDocto.UseWaitCursor = Nothing
        Me.prDocumentoNroDocto.VlrMaxDecimais = CType(0, Short)
        Me.prDocumentoNroDocto.VlrMaxTamanho = CType(0, Short)
        '
        'gbInfracao
        '
        Me.gbInfracao.Controls.Add(Me.prInfracaoUnidadeMilitar)
        Me.gbInfracao.Controls.Add(Me.prInfracaoResponsavel)
        Me.gbInfracao.Controls.Add(Me.prInfracaoRegistroPRE)
        Me.gbInfracao.Controls.Add(Me.prInfracaoMatricula)
        Me.gbInfracao.Controls.Add(Me.prInfracaoOrgaoOAT)
        Me.gbInfracao.Controls.Add(Me.prInfracaoMunicipio)
        Me.gbInfracao.Controls.Add(Me.prInfracaoLocal)
        Me.gbInfracao.Controls.Add(Me.prInfracaoNroAuto)
        Me.gbInfracao.Controls.Add(Me.prInfracaoTeorAlcoolico)
        Me.gbInfracao.Controls.Add(Me.prInfracaoItem)
        Me.gbInfracao.Controls.Add(Me.prInfracaoArtigo)
        Me.gbInfracao.Controls.Add(Me.prInfracaoComplementares)
        Me.gbInfracao.Controls.Add(Me.prInfracaoLista)
        Me.gbInfracao.Controls.Add(Me.PrTextBox5)
        Me.gbInfracao.Controls.Add(Me.prInfracaoMunicipioVeiculo)
        Me.gbInfracao.Controls.Add(Me.prInfracaoMarcaVeiculo)
        Me.gbInfracao.Controls.Add(Me.prInfracaoUFVeiculo)
        Me.gbInfracao.Controls.Add(Me.prInfracaoPlacaVeiculo)
        Me.gbInfracao.Location = New System.Drawing.Point(3, 515)
        Me.gbInfracao.Name = "gbInfracao"
        Me.gbInfracao.Size = New System.Drawing.Size(641, 477)
        Me.gbInfracao.TabIndex = 3
        Me.gbInfracao.TabStop = False
        Me.gbInfracao.Text = "Infração de Trânsito"
        '
        'prInfracaoUnidadeMilitar
        '
        Me.prInfracaoUnidadeMilitar.AccessibleRole = Nothing
        Me.prInfracaoUnidadeMilitar.AceitaAcentos = True
        Me.prInfracaoUnidadeMilitar.AutoCompleteMask = False
        Me.prInfracaoUnidadeMilitar.AutoScrollMargin = Nothing
        Me.prInfracaoUnidadeMilitar.AutoScrollMinSize = Nothing
        Me.prInfracaoUnidadeMilitar.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoUnidadeMilitar.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoUnidadeMilitar.BackgroundImage = Nothing
        Me.prInfracaoUnidadeMilitar.BackgroundImageLayout = Nothing
        Me.prInfracaoUnidadeMilitar.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoUnidadeMilitar.BorderStyle = Nothing
        Me.prInfracaoUnidadeMilitar.CausesValidation = Nothing
        Me.prInfracaoUnidadeMilitar.ComMascara = False
        Me.prInfracaoUnidadeMilitar.LabelText = "Unidade Militar:"
        Me.prInfracaoUnidadeMilitar.LeftControl = 150
        Me.prInfracaoUnidadeMilitar.LimpaQuandoZero = True
        Me.prInfracaoUnidadeMilitar.Location = New System.Drawing.Point(6, 450)
        Me.prInfracaoUnidadeMilitar.Mask = ""
        Me.prInfracaoUnidadeMilitar.MaxLenght = 0
        Me.prInfracaoUnidadeMilitar.MaxLength = 0
        Me.prInfracaoUnidadeMilitar.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoUnidadeMilitar.Multiline = False
        Me.prInfracaoUnidadeMilitar.Name = "prInfracaoUnidadeMilitar"
        Me.prInfracaoUnidadeMilitar.NoBorderReadOnly = True
        Me.prInfracaoUnidadeMilitar.ReadOnly = True
        Me.prInfracaoUnidadeMilitar.ReadOnly_ = True
        Me.prInfracaoUnidadeMilitar.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoUnidadeMilitar.SelectedText = ""
        Me.prInfracaoUnidadeMilitar.SelectionLength = 0
        Me.prInfracaoUnidadeMilitar.SelectionStart = 0
        Me.prInfracaoUnidadeMilitar.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoUnidadeMilitar.SomenteMaiusculas = False
        Me.prInfracaoUnidadeMilitar.TabelaAceitos = ""
        Me.prInfracaoUnidadeMilitar.TabelaNaoAceitos = ""
        Me.prInfracaoUnidadeMilitar.TabIndex = 25
        Me.prInfracaoUnidadeMilitar.TextValor = 0
        Me.prInfracaoUnidadeMilitar.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoUnidadeMilitar.UsarAceitosNaoAceitos = False
        Me.prInfracaoUnidadeMilitar.UseWaitCursor = Nothing
        Me.prInfracaoUnidadeMilitar.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoUnidadeMilitar.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoResponsavel
        '
        Me.prInfracaoResponsavel.AccessibleRole = Nothing
        Me.prInfracaoResponsavel.AceitaAcentos = True
        Me.prInfracaoResponsavel.AutoCompleteMask = False
        Me.prInfracaoResponsavel.AutoScrollMargin = Nothing
        Me.prInfracaoResponsavel.AutoScrollMinSize = Nothing
        Me.prInfracaoResponsavel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoResponsavel.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoResponsavel.BackgroundImage = Nothing
        Me.prInfracaoResponsavel.BackgroundImageLayout = Nothing
        Me.prInfracaoResponsavel.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoResponsavel.BorderStyle = Nothing
        Me.prInfracaoResponsavel.CausesValidation = Nothing
        Me.prInfracaoResponsavel.ComMascara = False
        Me.prInfracaoResponsavel.LabelText = "Nome do Responsável:"
        Me.prInfracaoResponsavel.LeftControl = 150
        Me.prInfracaoResponsavel.LimpaQuandoZero = True
        Me.prInfracaoResponsavel.Location = New System.Drawing.Point(6, 424)
        Me.prInfracaoResponsavel.Mask = ""
        Me.prInfracaoResponsavel.MaxLenght = 0
        Me.prInfracaoResponsavel.MaxLength = 0
        Me.prInfracaoResponsavel.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoResponsavel.Multiline = False
        Me.prInfracaoResponsavel.Name = "prInfracaoResponsavel"
        Me.prInfracaoResponsavel.NoBorderReadOnly = True
        Me.prInfracaoResponsavel.ReadOnly = True
        Me.prInfracaoResponsavel.ReadOnly_ = True
        Me.prInfracaoResponsavel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoResponsavel.SelectedText = ""
        Me.prInfracaoResponsavel.SelectionLength = 0
        Me.prInfracaoResponsavel.SelectionStart = 0
        Me.prInfracaoResponsavel.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoResponsavel.SomenteMaiusculas = False
        Me.prInfracaoResponsavel.TabelaAceitos = ""
        Me.prInfracaoResponsavel.TabelaNaoAceitos = ""
        Me.prInfracaoResponsavel.TabIndex = 24
        Me.prInfracaoResponsavel.TextValor = 0
        Me.prInfracaoResponsavel.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoResponsavel.UsarAceitosNaoAceitos = False
        Me.prInfracaoResponsavel.UseWaitCursor = Nothing
        Me.prInfracaoResponsavel.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoResponsavel.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoRegistroPRE
        '
        Me.prInfracaoRegistroPRE.AccessibleRole = Nothing
        Me.prInfracaoRegistroPRE.AceitaAcentos = True
        Me.prInfracaoRegistroPRE.AutoCompleteMask = False
        Me.prInfracaoRegistroPRE.AutoScrollMargin = Nothing
        Me.prInfracaoRegistroPRE.AutoScrollMinSize = Nothing
        Me.prInfracaoRegistroPRE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoRegistroPRE.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoRegistroPRE.BackgroundImage = Nothing
        Me.prInfracaoRegistroPRE.BackgroundImageLayout = Nothing
        Me.prInfracaoRegistroPRE.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoRegistroPRE.BorderStyle = Nothing
        Me.prInfracaoRegistroPRE.CausesValidation = Nothing
        Me.prInfracaoRegistroPRE.ComMascara = False
        Me.prInfracaoRegistroPRE.LabelText = "Registro do Responsável:"
        Me.prInfracaoRegistroPRE.LeftControl = 150
        Me.prInfracaoRegistroPRE.LimpaQuandoZero = True
        Me.prInfracaoRegistroPRE.Location = New System.Drawing.Point(6, 398)
        Me.prInfracaoRegistroPRE.Mask = ""
        Me.prInfracaoRegistroPRE.MaxLenght = 0
        Me.prInfracaoRegistroPRE.MaxLength = 0
        Me.prInfracaoRegistroPRE.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoRegistroPRE.Multiline = False
        Me.prInfracaoRegistroPRE.Name = "prInfracaoRegistroPRE"
        Me.prInfracaoRegistroPRE.NoBorderReadOnly = True
        Me.prInfracaoRegistroPRE.ReadOnly = True
        Me.prInfracaoRegistroPRE.ReadOnly_ = True
        Me.prInfracaoRegistroPRE.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoRegistroPRE.SelectedText = ""
        Me.prInfracaoRegistroPRE.SelectionLength = 0
        Me.prInfracaoRegistroPRE.SelectionStart = 0
        Me.prInfracaoRegistroPRE.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoRegistroPRE.SomenteMaiusculas = False
        Me.prInfracaoRegistroPRE.TabelaAceitos = ""
        Me.prInfracaoRegistroPRE.TabelaNaoAceitos = ""
        Me.prInfracaoRegistroPRE.TabIndex = 23
        Me.prInfracaoRegistroPRE.TextValor = 0
        Me.prInfracaoRegistroPRE.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoRegistroPRE.UsarAceitosNaoAceitos = False
        Me.prInfracaoRegistroPRE.UseWaitCursor = Nothing
        Me.prInfracaoRegistroPRE.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoRegistroPRE.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoMatricula
        '
        Me.prInfracaoMatricula.AccessibleRole = Nothing
        Me.prInfracaoMatricula.AceitaAcentos = True
        Me.prInfracaoMatricula.AutoCompleteMask = False
        Me.prInfracaoMatricula.AutoScrollMargin = Nothing
        Me.prInfracaoMatricula.AutoScrollMinSize = Nothing
        Me.prInfracaoMatricula.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoMatricula.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoMatricula.BackgroundImage = Nothing
        Me.prInfracaoMatricula.BackgroundImageLayout = Nothing
        Me.prInfracaoMatricula.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoMatricula.BorderStyle = Nothing
        Me.prInfracaoMatricula.CausesValidation = Nothing
        Me.prInfracaoMatricula.ComMascara = False
        Me.prInfracaoMatricula.LabelText = "Matrícula do Notificador:"
        Me.prInfracaoMatricula.LeftControl = 150
        Me.prInfracaoMatricula.LimpaQuandoZero = True
        Me.prInfracaoMatricula.Location = New System.Drawing.Point(6, 372)
        Me.prInfracaoMatricula.Mask = ""
        Me.prInfracaoMatricula.MaxLenght = 0
        Me.prInfracaoMatricula.MaxLength = 0
        Me.prInfracaoMatricula.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoMatricula.Multiline = False
        Me.prInfracaoMatricula.Name = "prInfracaoMatricula"
        Me.prInfracaoMatricula.NoBorderReadOnly = True
        Me.prInfracaoMatricula.ReadOnly = True
        Me.prInfracaoMatricula.ReadOnly_ = True
        Me.prInfracaoMatricula.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoMatricula.SelectedText = ""
        Me.prInfracaoMatricula.SelectionLength = 0
        Me.prInfracaoMatricula.SelectionStart = 0
        Me.prInfracaoMatricula.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoMatricula.SomenteMaiusculas = False
        Me.prInfracaoMatricula.TabelaAceitos = ""
        Me.prInfracaoMatricula.TabelaNaoAceitos = ""
        Me.prInfracaoMatricula.TabIndex = 22
        Me.prInfracaoMatricula.TextValor = 0
        Me.prInfracaoMatricula.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoMatricula.UsarAceitosNaoAceitos = False
        Me.prInfracaoMatricula.UseWaitCursor = Nothing
        Me.prInfracaoMatricula.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoMatricula.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoOrgaoOAT
        '
        Me.prInfracaoOrgaoOAT.AccessibleRole = Nothing
        Me.prInfracaoOrgaoOAT.AceitaAcentos = True
        Me.prInfracaoOrgaoOAT.AutoCompleteMask = False
        Me.prInfracaoOrgaoOAT.AutoScrollMargin = Nothing
        Me.prInfracaoOrgaoOAT.AutoScrollMinSize = Nothing
        Me.prInfracaoOrgaoOAT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoOrgaoOAT.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoOrgaoOAT.BackgroundImage = Nothing
        Me.prInfracaoOrgaoOAT.BackgroundImageLayout = Nothing
        Me.prInfracaoOrgaoOAT.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoOrgaoOAT.BorderStyle = Nothing
        Me.prInfracaoOrgaoOAT.CausesValidation = Nothing
        Me.prInfracaoOrgaoOAT.ComMascara = False
        Me.prInfracaoOrgaoOAT.LabelText = "Órgão Autuador:"
        Me.prInfracaoOrgaoOAT.LeftControl = 150
        Me.prInfracaoOrgaoOAT.LimpaQuandoZero = True
        Me.prInfracaoOrgaoOAT.Location = New System.Drawing.Point(6, 346)
        Me.prInfracaoOrgaoOAT.Mask = ""
        Me.prInfracaoOrgaoOAT.MaxLenght = 0
        Me.prInfracaoOrgaoOAT.MaxLength = 0
        Me.prInfracaoOrgaoOAT.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoOrgaoOAT.Multiline = False
        Me.prInfracaoOrgaoOAT.Name = "prInfracaoOrgaoOAT"
        Me.prInfracaoOrgaoOAT.NoBorderReadOnly = True
        Me.prInfracaoOrgaoOAT.ReadOnly = True
        Me.prInfracaoOrgaoOAT.ReadOnly_ = True
        Me.prInfracaoOrgaoOAT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoOrgaoOAT.SelectedText = ""
        Me.prInfracaoOrgaoOAT.SelectionLength = 0
        Me.prInfracaoOrgaoOAT.SelectionStart = 0
        Me.prInfracaoOrgaoOAT.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoOrgaoOAT.SomenteMaiusculas = False
        Me.prInfracaoOrgaoOAT.TabelaAceitos = ""
        Me.prInfracaoOrgaoOAT.TabelaNaoAceitos = ""
        Me.prInfracaoOrgaoOAT.TabIndex = 21
        Me.prInfracaoOrgaoOAT.TextValor = 0
        Me.prInfracaoOrgaoOAT.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoOrgaoOAT.UsarAceitosNaoAceitos = False
        Me.prInfracaoOrgaoOAT.UseWaitCursor = Nothing
        Me.prInfracaoOrgaoOAT.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoOrgaoOAT.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoMunicipio
        '
        Me.prInfracaoMunicipio.AccessibleRole = Nothing
        Me.prInfracaoMunicipio.AceitaAcentos = True
        Me.prInfracaoMunicipio.AutoCompleteMask = False
        Me.prInfracaoMunicipio.AutoScrollMargin = Nothing
        Me.prInfracaoMunicipio.AutoScrollMinSize = Nothing
        Me.prInfracaoMunicipio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoMunicipio.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoMunicipio.BackgroundImage = Nothing
        Me.prInfracaoMunicipio.BackgroundImageLayout = Nothing
        Me.prInfracaoMunicipio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoMunicipio.BorderStyle = Nothing
        Me.prInfracaoMunicipio.CausesValidation = Nothing
        Me.prInfracaoMunicipio.ComMascara = False
        Me.prInfracaoMunicipio.LabelText = "Município:"
        Me.prInfracaoMunicipio.LeftControl = 150
        Me.prInfracaoMunicipio.LimpaQuandoZero = True
        Me.prInfracaoMunicipio.Location = New System.Drawing.Point(6, 320)
        Me.prInfracaoMunicipio.Mask = ""
        Me.prInfracaoMunicipio.MaxLenght = 0
        Me.prInfracaoMunicipio.MaxLength = 0
        Me.prInfracaoMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoMunicipio.Multiline = False
        Me.prInfracaoMunicipio.Name = "prInfracaoMunicipio"
        Me.prInfracaoMunicipio.NoBorderReadOnly = True
        Me.prInfracaoMunicipio.ReadOnly = True
        Me.prInfracaoMunicipio.ReadOnly_ = True
        Me.prInfracaoMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoMunicipio.SelectedText = ""
        Me.prInfracaoMunicipio.SelectionLength = 0
        Me.prInfracaoMunicipio.SelectionStart = 0
        Me.prInfracaoMunicipio.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoMunicipio.SomenteMaiusculas = False
        Me.prInfracaoMunicipio.TabelaAceitos = ""
        Me.prInfracaoMunicipio.TabelaNaoAceitos = ""
        Me.prInfracaoMunicipio.TabIndex = 20
        Me.prInfracaoMunicipio.TextValor = 0
        Me.prInfracaoMunicipio.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoMunicipio.UsarAceitosNaoAceitos = False
        Me.prInfracaoMunicipio.UseWaitCursor = Nothing
        Me.prInfracaoMunicipio.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoMunicipio.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoLocal
        '
        Me.prInfracaoLocal.AccessibleRole = Nothing
        Me.prInfracaoLocal.AceitaAcentos = True
        Me.prInfracaoLocal.AutoCompleteMask = False
        Me.prInfracaoLocal.AutoScrollMargin = Nothing
        Me.prInfracaoLocal.AutoScrollMinSize = Nothing
        Me.prInfracaoLocal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoLocal.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoLocal.BackgroundImage = Nothing
        Me.prInfracaoLocal.BackgroundImageLayout = Nothing
        Me.prInfracaoLocal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoLocal.BorderStyle = Nothing
        Me.prInfracaoLocal.CausesValidation = Nothing
        Me.prInfracaoLocal.ComMascara = False
        Me.prInfracaoLocal.LabelText = "Local:"
        Me.prInfracaoLocal.LeftControl = 150
        Me.prInfracaoLocal.LimpaQuandoZero = True
        Me.prInfracaoLocal.Location = New System.Drawing.Point(6, 294)
        Me.prInfracaoLocal.Mask = ""
        Me.prInfracaoLocal.MaxLenght = 0
        Me.prInfracaoLocal.MaxLength = 0
        Me.prInfracaoLocal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoLocal.Multiline = False
        Me.prInfracaoLocal.Name = "prInfracaoLocal"
        Me.prInfracaoLocal.NoBorderReadOnly = True
        Me.prInfracaoLocal.ReadOnly = True
        Me.prInfracaoLocal.ReadOnly_ = True
        Me.prInfracaoLocal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoLocal.SelectedText = ""
        Me.prInfracaoLocal.SelectionLength = 0
        Me.prInfracaoLocal.SelectionStart = 0
        Me.prInfracaoLocal.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoLocal.SomenteMaiusculas = False
        Me.prInfracaoLocal.TabelaAceitos = ""
        Me.prInfracaoLocal.TabelaNaoAceitos = ""
        Me.prInfracaoLocal.TabIndex = 19
        Me.prInfracaoLocal.TextValor = 0
        Me.prInfracaoLocal.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoLocal.UsarAceitosNaoAceitos = False
        Me.prInfracaoLocal.UseWaitCursor = Nothing
        Me.prInfracaoLocal.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoLocal.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoNroAuto
        '
        Me.prInfracaoNroAuto.AccessibleRole = Nothing
        Me.prInfracaoNroAuto.AceitaAcentos = True
        Me.prInfracaoNroAuto.AutoCompleteMask = False
        Me.prInfracaoNroAuto.AutoScrollMargin = Nothing
        Me.prInfracaoNroAuto.AutoScrollMinSize = Nothing
        Me.prInfracaoNroAuto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoNroAuto.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoNroAuto.BackgroundImage = Nothing
        Me.prInfracaoNroAuto.BackgroundImageLayout = Nothing
        Me.prInfracaoNroAuto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoNroAuto.BorderStyle = Nothing
        Me.prInfracaoNroAuto.CausesValidation = Nothing
        Me.prInfracaoNroAuto.ComMascara = False
        Me.prInfracaoNroAuto.LabelText = "Número do Auto:"
        Me.prInfracaoNroAuto.LeftControl = 150
        Me.prInfracaoNroAuto.LimpaQuandoZero = True
        Me.prInfracaoNroAuto.Location = New System.Drawing.Point(6, 268)
        Me.prInfracaoNroAuto.Mask = ""
        Me.prInfracaoNroAuto.MaxLenght = 0
        Me.prInfracaoNroAuto.MaxLength = 0
        Me.prInfracaoNroAuto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoNroAuto.Multiline = False
        Me.prInfracaoNroAuto.Name = "prInfracaoNroAuto"
        Me.prInfracaoNroAuto.NoBorderReadOnly = True
        Me.prInfracaoNroAuto.ReadOnly = True
        Me.prInfracaoNroAuto.ReadOnly_ = True
        Me.prInfracaoNroAuto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoNroAuto.SelectedText = ""
        Me.prInfracaoNroAuto.SelectionLength = 0
        Me.prInfracaoNroAuto.SelectionStart = 0
        Me.prInfracaoNroAuto.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoNroAuto.SomenteMaiusculas = False
        Me.prInfracaoNroAuto.TabelaAceitos = ""
        Me.prInfracaoNroAuto.TabelaNaoAceitos = ""
        Me.prInfracaoNroAuto.TabIndex = 18
        Me.prInfracaoNroAuto.TextValor = 0
        Me.prInfracaoNroAuto.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoNroAuto.UsarAceitosNaoAceitos = False
        Me.prInfracaoNroAuto.UseWaitCursor = Nothing
        Me.prInfracaoNroAuto.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoNroAuto.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoTeorAlcoolico
        '
        Me.prInfracaoTeorAlcoolico.AccessibleRole = Nothing
        Me.prInfracaoTeorAlcoolico.AceitaAcentos = True
        Me.prInfracaoTeorAlcoolico.AutoCompleteMask = False
        Me.prInfracaoTeorAlcoolico.AutoScrollMargin = Nothing
        Me.prInfracaoTeorAlcoolico.AutoScrollMinSize = Nothing
        Me.prInfracaoTeorAlcoolico.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoTeorAlcoolico.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoTeorAlcoolico.BackgroundImage = Nothing
        Me.prInfracaoTeorAlcoolico.BackgroundImageLayout = Nothing
        Me.prInfracaoTeorAlcoolico.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoTeorAlcoolico.BorderStyle = Nothing
        Me.prInfracaoTeorAlcoolico.CausesValidation = Nothing
        Me.prInfracaoTeorAlcoolico.ComMascara = False
        Me.prInfracaoTeorAlcoolico.LabelText = "Teor Alcoólico:"
        Me.prInfracaoTeorAlcoolico.LeftControl = 150
        Me.prInfracaoTeorAlcoolico.LimpaQuandoZero = True
        Me.prInfracaoTeorAlcoolico.Location = New System.Drawing.Point(6, 242)
        Me.prInfracaoTeorAlcoolico.Mask = ""
        Me.prInfracaoTeorAlcoolico.MaxLenght = 0
        Me.prInfracaoTeorAlcoolico.MaxLength = 0
        Me.prInfracaoTeorAlcoolico.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoTeorAlcoolico.Multiline = False
        Me.prInfracaoTeorAlcoolico.Name = "prInfracaoTeorAlcoolico"
        Me.prInfracaoTeorAlcoolico.NoBorderReadOnly = True
        Me.prInfracaoTeorAlcoolico.ReadOnly = True
        Me.prInfracaoTeorAlcoolico.ReadOnly_ = True
        Me.prInfracaoTeorAlcoolico.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoTeorAlcoolico.SelectedText = ""
        Me.prInfracaoTeorAlcoolico.SelectionLength = 0
        Me.prInfracaoTeorAlcoolico.SelectionStart = 0
        Me.prInfracaoTeorAlcoolico.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoTeorAlcoolico.SomenteMaiusculas = False
        Me.prInfracaoTeorAlcoolico.TabelaAceitos = ""
        Me.prInfracaoTeorAlcoolico.TabelaNaoAceitos = ""
        Me.prInfracaoTeorAlcoolico.TabIndex = 17
        Me.prInfracaoTeorAlcoolico.TextValor = 0
        Me.prInfracaoTeorAlcoolico.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoTeorAlcoolico.UsarAceitosNaoAceitos = False
        Me.prInfracaoTeorAlcoolico.UseWaitCursor = Nothing
        Me.prInfracaoTeorAlcoolico.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoTeorAlcoolico.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoItem
        '
        Me.prInfracaoItem.AccessibleRole = Nothing
        Me.prInfracaoItem.AceitaAcentos = True
        Me.prInfracaoItem.AutoCompleteMask = False
        Me.prInfracaoItem.AutoScrollMargin = Nothing
        Me.prInfracaoItem.AutoScrollMinSize = Nothing
        Me.prInfracaoItem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoItem.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoItem.BackgroundImage = Nothing
        Me.prInfracaoItem.BackgroundImageLayout = Nothing
        Me.prInfracaoItem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoItem.BorderStyle = Nothing
        Me.prInfracaoItem.CausesValidation = Nothing
        Me.prInfracaoItem.ComMascara = False
        Me.prInfracaoItem.LabelText = "Item:"
        Me.prInfracaoItem.LeftControl = 150
        Me.prInfracaoItem.LimpaQuandoZero = True
        Me.prInfracaoItem.Location = New System.Drawing.Point(6, 216)
        Me.prInfracaoItem.Mask = ""
        Me.prInfracaoItem.MaxLenght = 0
        Me.prInfracaoItem.MaxLength = 0
        Me.prInfracaoItem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoItem.Multiline = False
        Me.prInfracaoItem.Name = "prInfracaoItem"
        Me.prInfracaoItem.NoBorderReadOnly = True
        Me.prInfracaoItem.ReadOnly = True
        Me.prInfracaoItem.ReadOnly_ = True
        Me.prInfracaoItem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoItem.SelectedText = ""
        Me.prInfracaoItem.SelectionLength = 0
        Me.prInfracaoItem.SelectionStart = 0
        Me.prInfracaoItem.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoItem.SomenteMaiusculas = False
        Me.prInfracaoItem.TabelaAceitos = ""
        Me.prInfracaoItem.TabelaNaoAceitos = ""
        Me.prInfracaoItem.TabIndex = 16
        Me.prInfracaoItem.TextValor = 0
        Me.prInfracaoItem.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoItem.UsarAceitosNaoAceitos = False
        Me.prInfracaoItem.UseWaitCursor = Nothing
        Me.prInfracaoItem.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoItem.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoArtigo
        '
        Me.prInfracaoArtigo.AccessibleRole = Nothing
        Me.prInfracaoArtigo.AceitaAcentos = True
        Me.prInfracaoArtigo.AutoCompleteMask = False
        Me.prInfracaoArtigo.AutoScrollMargin = Nothing
        Me.prInfracaoArtigo.AutoScrollMinSize = Nothing
        Me.prInfracaoArtigo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoArtigo.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoArtigo.BackgroundImage = Nothing
        Me.prInfracaoArtigo.BackgroundImageLayout = Nothing
        Me.prInfracaoArtigo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoArtigo.BorderStyle = Nothing
        Me.prInfracaoArtigo.CausesValidation = Nothing
        Me.prInfracaoArtigo.ComMascara = False
        Me.prInfracaoArtigo.LabelText = "Artigo:"
        Me.prInfracaoArtigo.LeftControl = 150
        Me.prInfracaoArtigo.LimpaQuandoZero = True
        Me.prInfracaoArtigo.Location = New System.Drawing.Point(6, 190)
        Me.prInfracaoArtigo.Mask = ""
        Me.prInfracaoArtigo.MaxLenght = 0
        Me.prInfracaoArtigo.MaxLength = 0
        Me.prInfracaoArtigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoArtigo.Multiline = False
        Me.prInfracaoArtigo.Name = "prInfracaoArtigo"
        Me.prInfracaoArtigo.NoBorderReadOnly = True
        Me.prInfracaoArtigo.ReadOnly = True
        Me.prInfracaoArtigo.ReadOnly_ = True
        Me.prInfracaoArtigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoArtigo.SelectedText = ""
        Me.prInfracaoArtigo.SelectionLength = 0
        Me.prInfracaoArtigo.SelectionStart = 0
        Me.prInfracaoArtigo.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoArtigo.SomenteMaiusculas = False
        Me.prInfracaoArtigo.TabelaAceitos = ""
        Me.prInfracaoArtigo.TabelaNaoAceitos = ""
        Me.prInfracaoArtigo.TabIndex = 15
        Me.prInfracaoArtigo.TextValor = 0
        Me.prInfracaoArtigo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoArtigo.UsarAceitosNaoAceitos = False
        Me.prInfracaoArtigo.UseWaitCursor = Nothing
        Me.prInfracaoArtigo.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoArtigo.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoComplementares
        '
        Me.prInfracaoComplementares.AccessibleRole = Nothing
        Me.prInfracaoComplementares.AceitaAcentos = True
        Me.prInfracaoComplementares.AutoCompleteMask = False
        Me.prInfracaoComplementares.AutoScrollMargin = Nothing
        Me.prInfracaoComplementares.AutoScrollMinSize = Nothing
        Me.prInfracaoComplementares.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoComplementares.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoComplementares.BackgroundImage = Nothing
        Me.prInfracaoComplementares.BackgroundImageLayout = Nothing
        Me.prInfracaoComplementares.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoComplementares.BorderStyle = Nothing
        Me.prInfracaoComplementares.CausesValidation = Nothing
        Me.prInfracaoComplementares.ComMascara = False
        Me.prInfracaoComplementares.LabelText = "Infrações Complementares:"
        Me.prInfracaoComplementares.LeftControl = 150
        Me.prInfracaoComplementares.LimpaQuandoZero = True
        Me.prInfracaoComplementares.Location = New System.Drawing.Point(6, 149)
        Me.prInfracaoComplementares.Mask = ""
        Me.prInfracaoComplementares.MaxLenght = 0
        Me.prInfracaoComplementares.MaxLength = 0
        Me.prInfracaoComplementares.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoComplementares.Multiline = True
        Me.prInfracaoComplementares.Name = "prInfracaoComplementares"
        Me.prInfracaoComplementares.NoBorderReadOnly = True
        Me.prInfracaoComplementares.ReadOnly = True
        Me.prInfracaoComplementares.ReadOnly_ = True
        Me.prInfracaoComplementares.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoComplementares.SelectedText = ""
        Me.prInfracaoComplementares.SelectionLength = 0
        Me.prInfracaoComplementares.SelectionStart = 0
        Me.prInfracaoComplementares.Size = New System.Drawing.Size(629, 35)
        Me.prInfracaoComplementares.SomenteMaiusculas = False
        Me.prInfracaoComplementares.TabelaAceitos = ""
        Me.prInfracaoComplementares.TabelaNaoAceitos = ""
        Me.prInfracaoComplementares.TabIndex = 14
        Me.prInfracaoComplementares.TextValor = 0
        Me.prInfracaoComplementares.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoComplementares.UsarAceitosNaoAceitos = False
        Me.prInfracaoComplementares.UseWaitCursor = Nothing
        Me.prInfracaoComplementares.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoComplementares.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoLista
        '
        Me.prInfracaoLista.AccessibleRole = Nothing
        Me.prInfracaoLista.AceitaAcentos = True
        Me.prInfracaoLista.AutoCompleteMask = False
        Me.prInfracaoLista.AutoScrollMargin = Nothing
        Me.prInfracaoLista.AutoScrollMinSize = Nothing
        Me.prInfracaoLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoLista.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoLista.BackgroundImage = Nothing
        Me.prInfracaoLista.BackgroundImageLayout = Nothing
        Me.prInfracaoLista.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoLista.BorderStyle = Nothing
        Me.prInfracaoLista.CausesValidation = Nothing
        Me.prInfracaoLista.ComMascara = False
        Me.prInfracaoLista.LabelText = "Código das Infrações:"
        Me.prInfracaoLista.LeftControl = 150
        Me.prInfracaoLista.LimpaQuandoZero = True
        Me.prInfracaoLista.Location = New System.Drawing.Point(6, 123)
        Me.prInfracaoLista.Mask = ""
        Me.prInfracaoLista.MaxLenght = 0
        Me.prInfracaoLista.MaxLength = 0
        Me.prInfracaoLista.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoLista.Multiline = False
        Me.prInfracaoLista.Name = "prInfracaoLista"
        Me.prInfracaoLista.NoBorderReadOnly = True
        Me.prInfracaoLista.ReadOnly = True
        Me.prInfracaoLista.ReadOnly_ = True
        Me.prInfracaoLista.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoLista.SelectedText = ""
        Me.prInfracaoLista.SelectionLength = 0
        Me.prInfracaoLista.SelectionStart = 0
        Me.prInfracaoLista.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoLista.SomenteMaiusculas = False
        Me.prInfracaoLista.TabelaAceitos = ""
        Me.prInfracaoLista.TabelaNaoAceitos = ""
        Me.prInfracaoLista.TabIndex = 13
        Me.prInfracaoLista.TextValor = 0
        Me.prInfracaoLista.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoLista.UsarAceitosNaoAceitos = False
        Me.prInfracaoLista.UseWaitCursor = Nothing
        Me.prInfracaoLista.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoLista.VlrMaxTamanho = CType(0, Short)
        '
        'PrTextBox5
        '
        Me.PrTextBox5.AccessibleRole = Nothing
        Me.PrTextBox5.AceitaAcentos = True
        Me.PrTextBox5.AutoCompleteMask = False
        Me.PrTextBox5.AutoScrollMargin = Nothing
        Me.PrTextBox5.AutoScrollMinSize = Nothing
        Me.PrTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.PrTextBox5.BackgroundImage = Nothing
        Me.PrTextBox5.BackgroundImageLayout = Nothing
        Me.PrTextBox5.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrTextBox5.BorderStyle = Nothing
        Me.PrTextBox5.CausesValidation = Nothing
        Me.PrTextBox5.ComMascara = False
        Me.PrTextBox5.LabelText = "Número:"
        Me.PrTextBox5.LeftControl = 100
        Me.PrTextBox5.LimpaQuandoZero = True
        Me.PrTextBox5.Location = New System.Drawing.Point(6, 123)
        Me.PrTextBox5.Mask = ""
        Me.PrTextBox5.MaxLenght = 0
        Me.PrTextBox5.MaxLength = 0
        Me.PrTextBox5.MinimumSize = New System.Drawing.Size(5, 20)
        Me.PrTextBox5.Multiline = False
        Me.PrTextBox5.Name = "PrTextBox5"
        Me.PrTextBox5.NoBorderReadOnly = True
        Me.PrTextBox5.ReadOnly = True
        Me.PrTextBox5.ReadOnly_ = True
        Me.PrTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PrTextBox5.SelectedText = ""
        Me.PrTextBox5.SelectionLength = 0
        Me.PrTextBox5.SelectionStart = 0
        Me.PrTextBox5.Size = New System.Drawing.Size(629, 20)
        Me.PrTextBox5.SomenteMaiusculas = False
        Me.PrTextBox5.TabelaAceitos = ""
        Me.PrTextBox5.TabelaNaoAceitos = ""
        Me.PrTextBox5.TabIndex = 12
        Me.PrTextBox5.TextValor = 0
        Me.PrTextBox5.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.PrTextBox5.UsarAceitosNaoAceitos = False
        Me.PrTextBox5.UseWaitCursor = Nothing
        Me.PrTextBox5.VlrMaxDecimais = CType(0, Short)
        Me.PrTextBox5.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoMunicipioVeiculo
        '
        Me.prInfracaoMunicipioVeiculo.AccessibleRole = Nothing
        Me.prInfracaoMunicipioVeiculo.AceitaAcentos = True
        Me.prInfracaoMunicipioVeiculo.AutoCompleteMask = False
        Me.prInfracaoMunicipioVeiculo.AutoScrollMargin = Nothing
        Me.prInfracaoMunicipioVeiculo.AutoScrollMinSize = Nothing
        Me.prInfracaoMunicipioVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoMunicipioVeiculo.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoMunicipioVeiculo.BackgroundImage = Nothing
        Me.prInfracaoMunicipioVeiculo.BackgroundImageLayout = Nothing
        Me.prInfracaoMunicipioVeiculo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoMunicipioVeiculo.BorderStyle = Nothing
        Me.prInfracaoMunicipioVeiculo.CausesValidation = Nothing
        Me.prInfracaoMunicipioVeiculo.ComMascara = False
        Me.prInfracaoMunicipioVeiculo.LabelText = "Município do Veículo:"
        Me.prInfracaoMunicipioVeiculo.LeftControl = 150
        Me.prInfracaoMunicipioVeiculo.LimpaQuandoZero = True
        Me.prInfracaoMunicipioVeiculo.Location = New System.Drawing.Point(6, 97)
        Me.prInfracaoMunicipioVeiculo.Mask = ""
        Me.prInfracaoMunicipioVeiculo.MaxLenght = 0
        Me.prInfracaoMunicipioVeiculo.MaxLength = 0
        Me.prInfracaoMunicipioVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoMunicipioVeiculo.Multiline = False
        Me.prInfracaoMunicipioVeiculo.Name = "prInfracaoMunicipioVeiculo"
        Me.prInfracaoMunicipioVeiculo.NoBorderReadOnly = True
        Me.prInfracaoMunicipioVeiculo.ReadOnly = True
        Me.prInfracaoMunicipioVeiculo.ReadOnly_ = True
        Me.prInfracaoMunicipioVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoMunicipioVeiculo.SelectedText = ""
        Me.prInfracaoMunicipioVeiculo.SelectionLength = 0
        Me.prInfracaoMunicipioVeiculo.SelectionStart = 0
        Me.prInfracaoMunicipioVeiculo.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoMunicipioVeiculo.SomenteMaiusculas = False
        Me.prInfracaoMunicipioVeiculo.TabelaAceitos = ""
        Me.prInfracaoMunicipioVeiculo.TabelaNaoAceitos = ""
        Me.prInfracaoMunicipioVeiculo.TabIndex = 11
        Me.prInfracaoMunicipioVeiculo.TextValor = 0
        Me.prInfracaoMunicipioVeiculo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoMunicipioVeiculo.UsarAceitosNaoAceitos = False
        Me.prInfracaoMunicipioVeiculo.UseWaitCursor = Nothing
        Me.prInfracaoMunicipioVeiculo.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoMunicipioVeiculo.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoMarcaVeiculo
        '
        Me.prInfracaoMarcaVeiculo.AccessibleRole = Nothing
        Me.prInfracaoMarcaVeiculo.AceitaAcentos = True
        Me.prInfracaoMarcaVeiculo.AutoCompleteMask = False
        Me.prInfracaoMarcaVeiculo.AutoScrollMargin = Nothing
        Me.prInfracaoMarcaVeiculo.AutoScrollMinSize = Nothing
        Me.prInfracaoMarcaVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoMarcaVeiculo.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoMarcaVeiculo.BackgroundImage = Nothing
        Me.prInfracaoMarcaVeiculo.BackgroundImageLayout = Nothing
        Me.prInfracaoMarcaVeiculo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoMarcaVeiculo.BorderStyle = Nothing
        Me.prInfracaoMarcaVeiculo.CausesValidation = Nothing
        Me.prInfracaoMarcaVeiculo.ComMascara = False
        Me.prInfracaoMarcaVeiculo.LabelText = "Marca do Veículo:"
        Me.prInfracaoMarcaVeiculo.LeftControl = 150
        Me.prInfracaoMarcaVeiculo.LimpaQuandoZero = True
        Me.prInfracaoMarcaVeiculo.Location = New System.Drawing.Point(6, 71)
        Me.prInfracaoMarcaVeiculo.Mask = ""
        Me.prInfracaoMarcaVeiculo.MaxLenght = 0
        Me.prInfracaoMarcaVeiculo.MaxLength = 0
        Me.prInfracaoMarcaVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoMarcaVeiculo.Multiline = False
        Me.prInfracaoMarcaVeiculo.Name = "prInfracaoMarcaVeiculo"
        Me.prInfracaoMarcaVeiculo.NoBorderReadOnly = True
        Me.prInfracaoMarcaVeiculo.ReadOnly = True
        Me.prInfracaoMarcaVeiculo.ReadOnly_ = True
        Me.prInfracaoMarcaVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoMarcaVeiculo.SelectedText = ""
        Me.prInfracaoMarcaVeiculo.SelectionLength = 0
        Me.prInfracaoMarcaVeiculo.SelectionStart = 0
        Me.prInfracaoMarcaVeiculo.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoMarcaVeiculo.SomenteMaiusculas = False
        Me.prInfracaoMarcaVeiculo.TabelaAceitos = ""
        Me.prInfracaoMarcaVeiculo.TabelaNaoAceitos = ""
        Me.prInfracaoMarcaVeiculo.TabIndex = 10
        Me.prInfracaoMarcaVeiculo.TextValor = 0
        Me.prInfracaoMarcaVeiculo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoMarcaVeiculo.UsarAceitosNaoAceitos = False
        Me.prInfracaoMarcaVeiculo.UseWaitCursor = Nothing
        Me.prInfracaoMarcaVeiculo.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoMarcaVeiculo.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoUFVeiculo
        '
        Me.prInfracaoUFVeiculo.AccessibleRole = Nothing
        Me.prInfracaoUFVeiculo.AceitaAcentos = True
        Me.prInfracaoUFVeiculo.AutoCompleteMask = False
        Me.prInfracaoUFVeiculo.AutoScrollMargin = Nothing
        Me.prInfracaoUFVeiculo.AutoScrollMinSize = Nothing
        Me.prInfracaoUFVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoUFVeiculo.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoUFVeiculo.BackgroundImage = Nothing
        Me.prInfracaoUFVeiculo.BackgroundImageLayout = Nothing
        Me.prInfracaoUFVeiculo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoUFVeiculo.BorderStyle = Nothing
        Me.prInfracaoUFVeiculo.CausesValidation = Nothing
        Me.prInfracaoUFVeiculo.ComMascara = False
        Me.prInfracaoUFVeiculo.LabelText = "UF do Veículo:"
        Me.prInfracaoUFVeiculo.LeftControl = 150
        Me.prInfracaoUFVeiculo.LimpaQuandoZero = True
        Me.prInfracaoUFVeiculo.Location = New System.Drawing.Point(6, 45)
        Me.prInfracaoUFVeiculo.Mask = ""
        Me.prInfracaoUFVeiculo.MaxLenght = 0
        Me.prInfracaoUFVeiculo.MaxLength = 0
        Me.prInfracaoUFVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoUFVeiculo.Multiline = False
        Me.prInfracaoUFVeiculo.Name = "prInfracaoUFVeiculo"
        Me.prInfracaoUFVeiculo.NoBorderReadOnly = True
        Me.prInfracaoUFVeiculo.ReadOnly = True
        Me.prInfracaoUFVeiculo.ReadOnly_ = True
        Me.prInfracaoUFVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoUFVeiculo.SelectedText = ""
        Me.prInfracaoUFVeiculo.SelectionLength = 0
        Me.prInfracaoUFVeiculo.SelectionStart = 0
        Me.prInfracaoUFVeiculo.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoUFVeiculo.SomenteMaiusculas = False
        Me.prInfracaoUFVeiculo.TabelaAceitos = ""
        Me.prInfracaoUFVeiculo.TabelaNaoAceitos = ""
        Me.prInfracaoUFVeiculo.TabIndex = 9
        Me.prInfracaoUFVeiculo.TextValor = 0
        Me.prInfracaoUFVeiculo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoUFVeiculo.UsarAceitosNaoAceitos = False
        Me.prInfracaoUFVeiculo.UseWaitCursor = Nothing
        Me.prInfracaoUFVeiculo.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoUFVeiculo.VlrMaxTamanho = CType(0, Short)
        '
        'prInfracaoPlacaVeiculo
        '
        Me.prInfracaoPlacaVeiculo.AccessibleRole = Nothing
        Me.prInfracaoPlacaVeiculo.AceitaAcentos = True
        Me.prInfracaoPlacaVeiculo.AutoCompleteMask = False
        Me.prInfracaoPlacaVeiculo.AutoScrollMargin = Nothing
        Me.prInfracaoPlacaVeiculo.AutoScrollMinSize = Nothing
        Me.prInfracaoPlacaVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoPlacaVeiculo.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoPlacaVeiculo.BackgroundImage = Nothing
        Me.prInfracaoPlacaVeiculo.BackgroundImageLayout = Nothing
        Me.prInfracaoPlacaVeiculo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoPlacaVeiculo.BorderStyle = Nothing
        Me.prInfracaoPlacaVeiculo.CausesValidation = Nothing
        Me.prInfracaoPlacaVeiculo.ComMascara = False
        Me.prInfracaoPlacaVeiculo.LabelText = "Placa do Veículo:"
        Me.prInfracaoPlacaVeiculo.LeftControl = 150
        Me.prInfracaoPlacaVeiculo.LimpaQuandoZero = True
        Me.prInfracaoPlacaVeiculo.Location = New System.Drawing.Point(6, 19)
        Me.prInfracaoPlacaVeiculo.Mask = ""
        Me.prInfracaoPlacaVeiculo.MaxLenght = 0
        Me.prInfracaoPlacaVeiculo.MaxLength = 0
        Me.prInfracaoPlacaVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInfracaoPlacaVeiculo.Multiline = False
        Me.prInfracaoPlacaVeiculo.Name = "prInfracaoPlacaVeiculo"
        Me.prInfracaoPlacaVeiculo.NoBorderReadOnly = True
        Me.prInfracaoPlacaVeiculo.ReadOnly = True
        Me.prInfracaoPlacaVeiculo.ReadOnly_ = True
        Me.prInfracaoPlacaVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoPlacaVeiculo.SelectedText = ""
        Me.prInfracaoPlacaVeiculo.SelectionLength = 0
        Me.prInfracaoPlacaVeiculo.SelectionStart = 0
        Me.prInfracaoPlacaVeiculo.Size = New System.Drawing.Size(629, 20)
        Me.prInfracaoPlacaVeiculo.SomenteMaiusculas = False
        Me.prInfracaoPlacaVeiculo.TabelaAceitos = ""
        Me.prInfracaoPlacaVeiculo.TabelaNaoAceitos = ""
        Me.prInfracaoPlacaVeiculo.TabIndex = 8
        Me.prInfracaoPlacaVeiculo.TextValor = 0
        Me.prInfracaoPlacaVeiculo.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prInfracaoPlacaVeiculo.UsarAceitosNaoAceitos = False
        Me.prInfracaoPlacaVeiculo.UseWaitCursor = Nothing
        Me.prInfracaoPlacaVeiculo.VlrMaxDecimais = CType(0, Short)
        Me.prInfracaoPlacaVeiculo.VlrMaxTamanho = CType(0, Short)
        '
        'gbObservacao
        '
        Me.gbObservacao.Controls.Add(Me.prObservacao)
        Me.gbObservacao.Location = New System.Drawing.Point(3, 998)
        Me.gbObservacao.Name = "gbObservacao"
        Me.gbObservacao.Size = New System.Drawing.Size(641, 170)
        Me.gbObservacao.TabIndex = 5
        Me.gbObservacao.TabStop = False
        '
        'prObservacao
        '
        Me.prObservacao.AccessibleRole = Nothing
        Me.prObservacao.AceitaAcentos = True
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
        Me.prObservacao.LabelText = "Observação:"
        Me.prObservacao.LeftControl = 80
        Me.prObservacao.LimpaQuandoZero = True
        Me.prObservacao.Location = New System.Drawing.Point(6, 19)
        Me.prObservacao.Mask = ""
        Me.prObservacao.MaxLenght = 0
        Me.prObservacao.MaxLength = 0
        Me.prObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObservacao.Multiline = True
        Me.prObservacao.Name = "prObservacao"
        Me.prObservacao.NoBorderReadOnly = True
        Me.prObservacao.ReadOnly = True
        Me.prObservacao.ReadOnly_ = True
        Me.prObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObservacao.SelectedText = ""
        Me.prObservacao.SelectionLength = 0
        Me.prObservacao.SelectionStart = 0
        Me.prObservacao.Size = New System.Drawing.Size(629, 145)
        Me.prObservacao.SomenteMaiusculas = False
        Me.prObservacao.TabelaAceitos = ""
        Me.prObservacao.TabelaNaoAceitos = ""
        Me.prObservacao.TabIndex = 0
        Me.prObservacao.TextValor = 0
        Me.prObservacao.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prObservacao.UsarAceitosNaoAceitos = False
        Me.prObservacao.UseWaitCursor = Nothing
        Me.prObservacao.VlrMaxDecimais = CType(0, Short)
        Me.prObservacao.VlrMaxTamanho = CType(0, Short)
        '
        'btnRelOcorrPoliciais
        '
        Me.btnRelOcorrPoliciais.Location = New System.Drawing.Point(462, 1174)
        Me.btnRelOcorrPoliciais.Name = "btnRelOcorrPoliciais"
        Me.btnRelOcorrPoliciais.Size = New System.Drawing.Size(182, 23)
        Me.btnRelOcorrPoliciais.TabIndex = 6
        Me.btnRelOcorrPoliciais.Text = "Relatório de Ocorrências Policiais"
        Me.btnRelOcorrPoliciais.UseVisualStyleBackColor = True
        '
        'frmProcessoMigrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRelOcorrPoliciais)
        Me.Controls.Add(Me.gbObservacao)
        Me.Controls.Add(Me.gbInfracao)
        Me.Controls.Add(Me.gbDocumento)
        Me.Controls.Add(Me.gbSIP)
        Me.Controls.Add(Me.gbFato)
        Me.Name = "frmProcessoMigrado"
        Me.Size = New System.Drawing.Size(647, 1203)
        Me.gbFato.ResumeLayout(False)
        Me.gbSIP.ResumeLayout(False)
        Me.gbDocumento.ResumeLayout(False)
        Me.gbInfracao.ResumeLayout(False)
        Me.gbObservacao.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbFato As System.Windows.Forms.GroupBox
    Friend WithEvents prFatoTipo As JalsaRia.prTextBox
    Friend WithEvents prFatoDescricao As JalsaRia.prTextBox
    Friend WithEvents prFatoMunicipio As JalsaRia.prTextBox
    Friend WithEvents prFatoLocal As JalsaRia.prTextBox
    Friend WithEvents prFatoDataHora As JalsaRia.prTextBox
    Friend WithEvents gbSIP As System.Windows.Forms.GroupBox
    Friend WithEvents gbDocumento As System.Windows.Forms.GroupBox
    Friend WithEvents gbInfracao As System.Windows.Forms.GroupBox
    Friend WithEvents prSIPOrgao As JalsaRia.prTextBox
    Friend WithEvents prSIPAno As JalsaRia.prTextBox
    Friend WithEvents prSIPNumeroOcorrencia As JalsaRia.prTextBox
    Friend WithEvents prDocumentoCodigoCID As JalsaRia.prTextBox
    Friend WithEvents prDocumentoNroFicha As JalsaRia.prTextBox
    Friend WithEvents prDocumentoProntuario As JalsaRia.prTextBox
    Friend WithEvents prDocumentoOrigemDocto As JalsaRia.prTextBox
    Friend WithEvents prDocumentoNroTermo As JalsaRia.prTextBox
    Friend WithEvents prDocumentoNroPre As JalsaRia.prTextBox
    Friend WithEvents prDocumentoNroLaudo As JalsaRia.prTextBox
    Friend WithEvents prDocumentoNroDocto As JalsaRia.prTextBox
    Friend WithEvents prInfracaoMatricula As JalsaRia.prTextBox
    Friend WithEvents prInfracaoOrgaoOAT As JalsaRia.prTextBox
    Friend WithEvents prInfracaoMunicipio As JalsaRia.prTextBox
    Friend WithEvents prInfracaoLocal As JalsaRia.prTextBox
    Friend WithEvents prInfracaoNroAuto As JalsaRia.prTextBox
    Friend WithEvents prInfracaoTeorAlcoolico As JalsaRia.prTextBox
    Friend WithEvents prInfracaoItem As JalsaRia.prTextBox
    Friend WithEvents prInfracaoArtigo As JalsaRia.prTextBox
    Friend WithEvents prInfracaoComplementares As JalsaRia.prTextBox
    Friend WithEvents prInfracaoLista As JalsaRia.prTextBox
    Friend WithEvents PrTextBox5 As JalsaRia.prTextBox
    Friend WithEvents prInfracaoMunicipioVeiculo As JalsaRia.prTextBox
    Friend WithEvents prInfracaoMarcaVeiculo As JalsaRia.prTextBox
    Friend WithEvents prInfracaoUFVeiculo As JalsaRia.prTextBox
    Friend WithEvents prInfracaoPlacaVeiculo As JalsaRia.prTextBox
    Friend WithEvents prInfracaoUnidadeMilitar As JalsaRia.prTextBox
    Friend WithEvents prInfracaoResponsavel As JalsaRia.prTextBox
    Friend WithEvents prInfracaoRegistroPRE As JalsaRia.prTextBox
    Friend WithEvents gbObservacao As System.Windows.Forms.GroupBox
    Friend WithEvents prObservacao As JalsaRia.prTextBox
    Friend WithEvents btnRelOcorrPoliciais As System.Windows.Forms.Button
End Class
