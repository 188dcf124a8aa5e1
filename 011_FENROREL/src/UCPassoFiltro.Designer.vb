<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPassoFiltro
    Inherits PRInfraStr.Controls.Wizards.prBaseWizard

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.prLocOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.prDthFim = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prDthInicio = New PRInfraStr.Controls.Gerais.prDataHora
        Me.SuspendLayout()
        '
        'prLocOAT
        '
        Me.prLocOAT.CodOrgao = 0
        Me.prLocOAT.LabelText = "Órgão Autuador:"
        Me.prLocOAT.LeftControl = 110
        Me.prLocOAT.Location = New System.Drawing.Point(3, 3)
        Me.prLocOAT.Name = "prLocOAT"
        Me.prLocOAT.ReadOnly = False
        Me.prLocOAT.Size = New System.Drawing.Size(509, 21)
        Me.prLocOAT.TabIndex = 7
        Me.prLocOAT.TabStopBotao = True
        Me.prLocOAT.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.Autuador
        Me.prLocOAT.ToolTipText = ""
        '
        'prDthFim
        '
        Me.prDthFim.AutoTab = False
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDthFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthFim.LabelText = "até"
        Me.prDthFim.LeftControl = 25
        Me.prDthFim.Location = New System.Drawing.Point(173, 30)
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = False
        Me.prDthFim.Obrigatorio = False
        Me.prDthFim.ReadOnly = False
        Me.prDthFim.SelTextNoFoco = False
        Me.prDthFim.Size = New System.Drawing.Size(79, 20)
        Me.prDthFim.TabIndex = 6
        Me.prDthFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthFim.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDthFim.ToolTipText = ""
        '
        'prDthInicio
        '
        Me.prDthInicio.AutoTab = False
        Me.prDthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDthInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthInicio.LabelText = "Data da Infração: de"
        Me.prDthInicio.LeftControl = 110
        Me.prDthInicio.Location = New System.Drawing.Point(3, 30)
        Me.prDthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicio.Name = "prDthInicio"
        Me.prDthInicio.NoBorderReadOnly = False
        Me.prDthInicio.Obrigatorio = False
        Me.prDthInicio.ReadOnly = False
        Me.prDthInicio.SelTextNoFoco = False
        Me.prDthInicio.Size = New System.Drawing.Size(164, 20)
        Me.prDthInicio.TabIndex = 5
        Me.prDthInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthInicio.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDthInicio.ToolTipText = ""
        '
        'UCPassoFiltro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prLocOAT)
        Me.Controls.Add(Me.prDthFim)
        Me.Controls.Add(Me.prDthInicio)
        Me.Name = "UCPassoFiltro"
        Me.Size = New System.Drawing.Size(529, 234)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLocOAT As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents prDthFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prDthInicio As PRInfraStr.Controls.Gerais.prDataHora

End Class
