<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucExecRecurso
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
        Me.txtData = New JalsaRia.prTextBox
        Me.prResultado = New JalsaRia.prCombo
        Me.prTituloParecer = New JalsaRia.prCombo
        Me.txtObs = New ZALVORO.prTextoOBS
        Me.txtParecer = New ZALVORO.prTextoOBS
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.AccessibleRole = Nothing
        Me.txtData.AceitaAcentos = False
        Me.txtData.AutoCompleteMask = False
        Me.txtData.AutoScrollMargin = Nothing
        Me.txtData.AutoScrollMinSize = Nothing
        Me.txtData.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtData.BackColor = System.Drawing.Color.Transparent
        Me.txtData.BackgroundImage = Nothing
        Me.txtData.BackgroundImageLayout = Nothing
        Me.txtData.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtData.BorderStyle = Nothing
        Me.txtData.CausesValidation = Nothing
        Me.txtData.ComMascara = True
        Me.txtData.LabelText = "Data:"
        Me.txtData.LeftControl = 80
        Me.txtData.LimpaQuandoZero = True
        Me.txtData.Location = New System.Drawing.Point(3, 3)
        Me.txtData.Mask = "99/99/9999"
        Me.txtData.MaxLenght = 0
        Me.txtData.MaxLength = 0
        Me.txtData.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtData.Multiline = False
        Me.txtData.Name = "txtData"
        Me.txtData.NoBorderReadOnly = False
        Me.txtData.ReadOnly = False
        Me.txtData.ReadOnly_ = False
        Me.txtData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtData.SelectedText = ""
        Me.txtData.SelectionLength = 0
        Me.txtData.SelectionStart = 0
        Me.txtData.Size = New System.Drawing.Size(150, 20)
        Me.txtData.SomenteMaiusculas = False
        Me.txtData.TabelaAceitos = ""
        Me.txtData.TabelaNaoAceitos = ""
        Me.txtData.TabIndex = 0
        Me.txtData.TextValor = 0
        Me.txtData.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtData.UsarAceitosNaoAceitos = False
        Me.txtData.UseWaitCursor = Nothing
        Me.txtData.VlrMaxDecimais = CType(0, Short)
        Me.txtData.VlrMaxTamanho = CType(0, Short)
        '
        'prResultado
        '
        Me.prResultado.AceitaAcentos = True
        Me.prResultado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prResultado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prResultado.ChaveHistorico = ""
        Me.prResultado.ColDelim = "|"
        Me.prResultado.DisplayMember = ""
        Me.prResultado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prResultado.LabelText = "Resultado:"
        Me.prResultado.LeftControl = 80
        Me.prResultado.ListIndex = -1
        Me.prResultado.Location = New System.Drawing.Point(3, 29)
        Me.prResultado.MaxLength = 0
        Me.prResultado.Name = "prResultado"
        Me.prResultado.ReadOnly = False
        Me.prResultado.ReadOnly_ = False
        Me.prResultado.SelectedIndex = -1
        Me.prResultado.SelectedItem = Nothing
        Me.prResultado.SelectionLength = -1
        Me.prResultado.SelectionStart = -1
        Me.prResultado.Size = New System.Drawing.Size(290, 21)
        Me.prResultado.SomenteMaiusculas = False
        Me.prResultado.Sorted = False
        Me.prResultado.TabIndex = 1
        Me.prResultado.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prResultado.UsarHistorico = False
        Me.prResultado.Value = Nothing
        Me.prResultado.ValueCol = 0
        Me.prResultado.ValueMember = ""
        '
        'prTituloParecer
        '
        Me.prTituloParecer.AceitaAcentos = True
        Me.prTituloParecer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTituloParecer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTituloParecer.ChaveHistorico = ""
        Me.prTituloParecer.ColDelim = "|"
        Me.prTituloParecer.DisplayMember = ""
        Me.prTituloParecer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTituloParecer.LabelText = "Título Parecer:"
        Me.prTituloParecer.LeftControl = 80
        Me.prTituloParecer.ListIndex = -1
        Me.prTituloParecer.Location = New System.Drawing.Point(3, 56)
        Me.prTituloParecer.MaxLength = 0
        Me.prTituloParecer.Name = "prTituloParecer"
        Me.prTituloParecer.ReadOnly = False
        Me.prTituloParecer.ReadOnly_ = False
        Me.prTituloParecer.SelectedIndex = -1
        Me.prTituloParecer.SelectedItem = Nothing
        Me.prTituloParecer.SelectionLength = -1
        Me.prTituloParecer.SelectionStart = -1
        Me.prTituloParecer.Size = New System.Drawing.Size(290, 21)
        Me.prTituloParecer.SomenteMaiusculas = False
        Me.prTituloParecer.Sorted = False
        Me.prTituloParecer.TabIndex = 2
        Me.prTituloParecer.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTituloParecer.UsarHistorico = False
        Me.prTituloParecer.Value = Nothing
        Me.prTituloParecer.ValueCol = 0
        Me.prTituloParecer.ValueMember = ""
        '
        'txtObs
        '
        Me.txtObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtObs.ExibeMsgValidacao = True
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.Location = New System.Drawing.Point(3, 189)
        Me.txtObs.MaxLenght = 250
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.Obrigatorio = False
        Me.txtObs.ReadOnly = False
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(577, 88)
        Me.txtObs.TabIndex = 4
        '
        'txtParecer
        '
        Me.txtParecer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtParecer.ExibeMsgValidacao = True
        Me.txtParecer.LabelText = "Parecer:"
        Me.txtParecer.Location = New System.Drawing.Point(3, 76)
        Me.txtParecer.MaxLenght = 1200
        Me.txtParecer.Name = "txtParecer"
        Me.txtParecer.NoBorderReadOnly = False
        Me.txtParecer.Obrigatorio = False
        Me.txtParecer.ReadOnly = False
        Me.txtParecer.SelectedText = ""
        Me.txtParecer.SelectionLength = 0
        Me.txtParecer.SelectionStart = 0
        Me.txtParecer.Size = New System.Drawing.Size(577, 107)
        Me.txtParecer.TabIndex = 3
        '
        'ucExecRecurso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prTituloParecer)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.txtParecer)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.prResultado)
        Me.Name = "ucExecRecurso"
        Me.Size = New System.Drawing.Size(583, 280)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtObs As ZALVORO.prTextoOBS
    Friend WithEvents txtParecer As ZALVORO.prTextoOBS
    Friend WithEvents txtData As JalsaRia.prTextBox
    Friend WithEvents prResultado As JalsaRia.prCombo
    Friend WithEvents prTituloParecer As JalsaRia.prCombo

End Class
