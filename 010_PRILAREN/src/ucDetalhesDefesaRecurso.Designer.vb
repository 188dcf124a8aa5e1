<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetalhesDefesaRecurso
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
        Me.txtTipoDefesa = New JalsaRia.prTextBox()
        Me.prMotivo = New JalsaRia.prTextBox()
        Me.txtProtocolo = New JalsaRia.prTextBox()
        Me.txtObs = New JalsaRia.prTextBox()
        Me.txtRecorrente = New JalsaRia.prTextBox()
        Me.btnRecurso = New JalsaRia.prButton()
        Me.SuspendLayout()
        '
        'txtTipoDefesa
        '
        Me.txtTipoDefesa.AccessibleRole = Nothing
        Me.txtTipoDefesa.AceitaAcentos = True
        Me.txtTipoDefesa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoDefesa.AutoCompleteMask = False
        Me.txtTipoDefesa.AutoScrollMargin = Nothing
        Me.txtTipoDefesa.AutoScrollMinSize = Nothing
        Me.txtTipoDefesa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTipoDefesa.BackColor = System.Drawing.Color.Transparent
        Me.txtTipoDefesa.BackgroundImage = Nothing
        Me.txtTipoDefesa.BackgroundImageLayout = Nothing
        Me.txtTipoDefesa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDefesa.BorderStyle = Nothing
        Me.txtTipoDefesa.CausesValidation = Nothing
        Me.txtTipoDefesa.ComMascara = False
        Me.txtTipoDefesa.LabelText = "Tipo de Defesa: "
        Me.txtTipoDefesa.LeftControl = 120
        Me.txtTipoDefesa.LimpaQuandoZero = True
        Me.txtTipoDefesa.Location = New System.Drawing.Point(14, 14)
        Me.txtTipoDefesa.Mask = ""
        Me.txtTipoDefesa.MaxLenght = 0
        Me.txtTipoDefesa.MaxLength = 0
        Me.txtTipoDefesa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDefesa.Multiline = False
        Me.txtTipoDefesa.Name = "txtTipoDefesa"
        Me.txtTipoDefesa.NoBorderReadOnly = True
        Me.txtTipoDefesa.ReadOnly = True
        Me.txtTipoDefesa.ReadOnly_ = True
        Me.txtTipoDefesa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDefesa.SelectedText = ""
        Me.txtTipoDefesa.SelectionLength = 0
        Me.txtTipoDefesa.SelectionStart = 0
        Me.txtTipoDefesa.Size = New System.Drawing.Size(424, 20)
        Me.txtTipoDefesa.SomenteMaiusculas = False
        Me.txtTipoDefesa.TabelaAceitos = ""
        Me.txtTipoDefesa.TabelaNaoAceitos = ""
        Me.txtTipoDefesa.TabIndex = 0
        Me.txtTipoDefesa.TextValor = 0.0R
        Me.txtTipoDefesa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTipoDefesa.UsarAceitosNaoAceitos = False
        Me.txtTipoDefesa.UseWaitCursor = Nothing
        Me.txtTipoDefesa.VlrMaxDecimais = CType(0, Short)
        Me.txtTipoDefesa.VlrMaxTamanho = CType(0, Short)
        '
        'prMotivo
        '
        Me.prMotivo.AccessibleRole = Nothing
        Me.prMotivo.AceitaAcentos = True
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
        Me.prMotivo.LabelText = "Motivo: "
        Me.prMotivo.LeftControl = 120
        Me.prMotivo.LimpaQuandoZero = True
        Me.prMotivo.Location = New System.Drawing.Point(14, 39)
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
        Me.prMotivo.Size = New System.Drawing.Size(440, 20)
        Me.prMotivo.SomenteMaiusculas = False
        Me.prMotivo.TabelaAceitos = ""
        Me.prMotivo.TabelaNaoAceitos = ""
        Me.prMotivo.TabIndex = 1
        Me.prMotivo.TextValor = 0.0R
        Me.prMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivo.UsarAceitosNaoAceitos = False
        Me.prMotivo.UseWaitCursor = Nothing
        Me.prMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'txtProtocolo
        '
        Me.txtProtocolo.AccessibleRole = Nothing
        Me.txtProtocolo.AceitaAcentos = True
        Me.txtProtocolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProtocolo.AutoCompleteMask = False
        Me.txtProtocolo.AutoScrollMargin = Nothing
        Me.txtProtocolo.AutoScrollMinSize = Nothing
        Me.txtProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.txtProtocolo.BackgroundImage = Nothing
        Me.txtProtocolo.BackgroundImageLayout = Nothing
        Me.txtProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProtocolo.BorderStyle = Nothing
        Me.txtProtocolo.CausesValidation = Nothing
        Me.txtProtocolo.ComMascara = False
        Me.txtProtocolo.LabelText = "Protocolo GPD: "
        Me.txtProtocolo.LeftControl = 120
        Me.txtProtocolo.LimpaQuandoZero = True
        Me.txtProtocolo.Location = New System.Drawing.Point(14, 64)
        Me.txtProtocolo.Mask = ""
        Me.txtProtocolo.MaxLenght = 0
        Me.txtProtocolo.MaxLength = 0
        Me.txtProtocolo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProtocolo.Multiline = False
        Me.txtProtocolo.Name = "txtProtocolo"
        Me.txtProtocolo.NoBorderReadOnly = True
        Me.txtProtocolo.ReadOnly = True
        Me.txtProtocolo.ReadOnly_ = True
        Me.txtProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProtocolo.SelectedText = ""
        Me.txtProtocolo.SelectionLength = 0
        Me.txtProtocolo.SelectionStart = 0
        Me.txtProtocolo.Size = New System.Drawing.Size(424, 20)
        Me.txtProtocolo.SomenteMaiusculas = False
        Me.txtProtocolo.TabelaAceitos = ""
        Me.txtProtocolo.TabelaNaoAceitos = ""
        Me.txtProtocolo.TabIndex = 3
        Me.txtProtocolo.TextValor = 0.0R
        Me.txtProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtProtocolo.UsarAceitosNaoAceitos = False
        Me.txtProtocolo.UseWaitCursor = Nothing
        Me.txtProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.txtProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'txtObs
        '
        Me.txtObs.AccessibleRole = Nothing
        Me.txtObs.AceitaAcentos = True
        Me.txtObs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.AutoCompleteMask = False
        Me.txtObs.AutoScrollMargin = Nothing
        Me.txtObs.AutoScrollMinSize = Nothing
        Me.txtObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtObs.BackColor = System.Drawing.Color.Transparent
        Me.txtObs.BackgroundImage = Nothing
        Me.txtObs.BackgroundImageLayout = Nothing
        Me.txtObs.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.BorderStyle = Nothing
        Me.txtObs.CausesValidation = Nothing
        Me.txtObs.ComMascara = False
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 120
        Me.txtObs.LimpaQuandoZero = True
        Me.txtObs.Location = New System.Drawing.Point(14, 114)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 0
        Me.txtObs.MaxLength = 0
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = True
        Me.txtObs.ReadOnly = True
        Me.txtObs.ReadOnly_ = True
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(424, 85)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = ""
        Me.txtObs.TabIndex = 4
        Me.txtObs.TextValor = 0.0R
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = False
        Me.txtObs.UseWaitCursor = Nothing
        Me.txtObs.Visible = False
        Me.txtObs.VlrMaxDecimais = CType(0, Short)
        Me.txtObs.VlrMaxTamanho = CType(0, Short)
        '
        'txtRecorrente
        '
        Me.txtRecorrente.AccessibleRole = Nothing
        Me.txtRecorrente.AceitaAcentos = True
        Me.txtRecorrente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRecorrente.AutoCompleteMask = False
        Me.txtRecorrente.AutoScrollMargin = Nothing
        Me.txtRecorrente.AutoScrollMinSize = Nothing
        Me.txtRecorrente.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRecorrente.BackColor = System.Drawing.Color.Transparent
        Me.txtRecorrente.BackgroundImage = Nothing
        Me.txtRecorrente.BackgroundImageLayout = Nothing
        Me.txtRecorrente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRecorrente.BorderStyle = Nothing
        Me.txtRecorrente.CausesValidation = Nothing
        Me.txtRecorrente.ComMascara = False
        Me.txtRecorrente.LabelText = "Recorrente: "
        Me.txtRecorrente.LeftControl = 120
        Me.txtRecorrente.LimpaQuandoZero = True
        Me.txtRecorrente.Location = New System.Drawing.Point(14, 89)
        Me.txtRecorrente.Mask = ""
        Me.txtRecorrente.MaxLenght = 0
        Me.txtRecorrente.MaxLength = 0
        Me.txtRecorrente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRecorrente.Multiline = False
        Me.txtRecorrente.Name = "txtRecorrente"
        Me.txtRecorrente.NoBorderReadOnly = True
        Me.txtRecorrente.ReadOnly = True
        Me.txtRecorrente.ReadOnly_ = True
        Me.txtRecorrente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRecorrente.SelectedText = ""
        Me.txtRecorrente.SelectionLength = 0
        Me.txtRecorrente.SelectionStart = 0
        Me.txtRecorrente.Size = New System.Drawing.Size(424, 20)
        Me.txtRecorrente.SomenteMaiusculas = False
        Me.txtRecorrente.TabelaAceitos = ""
        Me.txtRecorrente.TabelaNaoAceitos = ""
        Me.txtRecorrente.TabIndex = 5
        Me.txtRecorrente.TextValor = 0.0R
        Me.txtRecorrente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtRecorrente.UsarAceitosNaoAceitos = False
        Me.txtRecorrente.UseWaitCursor = Nothing
        Me.txtRecorrente.VlrMaxDecimais = CType(0, Short)
        Me.txtRecorrente.VlrMaxTamanho = CType(0, Short)
        '
        'btnRecurso
        '
        Me.btnRecurso.Location = New System.Drawing.Point(14, 136)
        Me.btnRecurso.Name = "btnRecurso"
        Me.btnRecurso.Size = New System.Drawing.Size(105, 23)
        Me.btnRecurso.TabIndex = 6
        Me.btnRecurso.Text = "Recurso do SIT"
        Me.btnRecurso.UseVisualStyleBackColor = True
        Me.btnRecurso.Visible = False
        '
        'ucDetalhesDefesaRecurso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRecurso)
        Me.Controls.Add(Me.txtRecorrente)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.txtProtocolo)
        Me.Controls.Add(Me.prMotivo)
        Me.Controls.Add(Me.txtTipoDefesa)
        Me.MinimumSize = New System.Drawing.Size(419, 168)
        Me.Name = "UCDetalhesDefesaRecurso"
        Me.Size = New System.Drawing.Size(457, 210)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents txtTipoDefesa As JalsaRia.prTextBox
    Private WithEvents prMotivo As JalsaRia.prTextBox
    Private WithEvents txtProtocolo As JalsaRia.prTextBox
    Private WithEvents txtObs As JalsaRia.prTextBox
    Private WithEvents txtRecorrente As JalsaRia.prTextBox
    Friend WithEvents btnRecurso As JalsaRia.prButton

End Class
