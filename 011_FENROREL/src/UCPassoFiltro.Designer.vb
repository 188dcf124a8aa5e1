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
        Me.prDthFim = New JalsaRia.prDataHora
        Me.prDthInicio = New JalsaRia.prDataHora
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
        Me.prLocOAT.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoAutuador
        '
        'prDthFim
        '
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.LabelText = "até"
        Me.prDthFim.LeftControl = 25
        Me.prDthFim.Location = New System.Drawing.Point(173, 30)
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = False
        Me.prDthFim.ValorObrigatorio = False
        Me.prDthFim.ReadOnly = False
        Me.prDthFim.Size = New System.Drawing.Size(79, 20)
        Me.prDthFim.TabIndex = 6
        Me.prDthFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDthInicio
        '
        Me.prDthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.LabelText = "Data da Infração: de"
        Me.prDthInicio.LeftControl = 110
        Me.prDthInicio.Location = New System.Drawing.Point(3, 30)
        Me.prDthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicio.Name = "prDthInicio"
        Me.prDthInicio.NoBorderReadOnly = False
        Me.prDthInicio.ValorObrigatorio = False
        Me.prDthInicio.ReadOnly = False
        Me.prDthInicio.Size = New System.Drawing.Size(164, 20)
        Me.prDthInicio.TabIndex = 5
        Me.prDthInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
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
    Friend WithEvents prDthFim As JalsaRia.prDataHora
    Friend WithEvents prDthInicio As JalsaRia.prDataHora

End Class
