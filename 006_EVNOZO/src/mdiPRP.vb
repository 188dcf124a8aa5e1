' Designer part of an MDI parent form based on frmMDIpadrao, which declares its menu items and
' private helper references and handles construction and disposal.
Imports JalsaRia.Constantes
Imports JalsaRia.Funcoes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mdiPRP
    Inherits JalsaRia.frmMDIpadrao

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any part of this partial class attach to these menu items through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents mnuEnderecoAlternativo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEventoManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTesteRecolhimento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReprocessaArqCorreio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuQuantCondSuspCass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelMedidaAdm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAvaliaProblemaBloqueio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidaInfracao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuManutencao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuManutAndamentosProcesso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuManutCumprimentoCondutor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuManutCumprimentoProcesso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPesquisaProcesso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTestaRest As System.Windows.Forms.ToolStripMenuItem

#Region "Variaveis internas"
    ''' <summary>
    ''' These references are never assigned here, so they stay Nothing until some other code sets
    ''' them.
    ''' </summary>
    Private moPRP As Geral
    Private moAMGpnTab As JalsaRia.CGeralPRA
    Private moAMGpnOfi As JalsaRia.CGeralPRA
    Private moTrataRpt As GallaNexRpt.CTrataRpt = Nothing
#End Region

    ''' <summary>
    ''' The constructor only calls InitializeComponent and leaves the private fields above unset.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose still run if releasing the container throws.
        Try
            ' Components are released only on explicit disposal when a container exists, and a
            ' call with disposing False skips this step.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
