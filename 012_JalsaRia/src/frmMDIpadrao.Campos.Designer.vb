Partial Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

    Private WithEvents mnuArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuCloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tooltipMDI As System.Windows.Forms.ToolTip
    Private WithEvents statusGID As System.Windows.Forms.StatusStrip
    Private WithEvents mnuExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuStatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuLogonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuBloquearSecaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuTrocarSenhaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuModulosExternosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuAtualizacaoDeTabelasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuPreferenciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuMensagensRecebidasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents statusLbl1 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl2 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl3 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl4 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusLbl5 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents statusProgressBar As System.Windows.Forms.ToolStripProgressBar
    Private WithEvents picTeste As System.Windows.Forms.PictureBox
    Private WithEvents picTreinamento As System.Windows.Forms.PictureBox
    Private WithEvents mnuGID As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuBancosDeDadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAcoes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBtnLateraisPrListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBtnEsconderCriteriosListaAoLocalizar As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents moSysCOM As ObveTra.CSysCom

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event AutoSizeChanged As AutoSizeChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event AutoValidateChanged As AutoValidateChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event BackColorChanged As BackColorChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event BackgroundImageChanged As BackgroundImageChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event BackgroundImageLayoutChanged As BackgroundImageLayoutChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event BindingContextChanged As BindingContextChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event CausesValidationChanged As CausesValidationChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event ChangeUICues As ChangeUICuesEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event Click As ClickEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event ClientSizeChanged As ClientSizeChangedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event Closed As ClosedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event Closing As ClosingEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event ContextMenuChanged As ContextMenuChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event ContextMenuStripChanged As ContextMenuStripChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event ControlAdded As ControlAddedEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event ControlRemoved As ControlRemovedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event CursorChanged As CursorChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event Disposed As DisposedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event DockChanged As DockChangedEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event DoubleClick As DoubleClickEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event DragDrop As DragDropEventHandler

    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Shadows Event DragEnter As DragEnterEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event DragLeave As DragLeaveEventHandler

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.ComponentModel.Browsable(False)>
    Public Shadows Event DragOver As DragOverEventHandler

End Class
