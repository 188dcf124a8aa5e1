' Holds the shared types and small handlers of the MDI parent form. It defines a fixed-message
' exception and a configuration lookup that passes through to moMDIvb6. It also keeps a resize
' flag, set and cleared by the ResizeBegin and ResizeEnd handlers and read through Resizing. The
' enums name progress-bar display modes and where a logon request came from. The delegates give
' one callback signature for menu clicks and a parameterless signature per form event name.
Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

#Region " ImportarWeb "
    ''' <summary>
    ''' Every instance carries the same fixed message, since the only constructor takes no message
    ''' or inner exception. Because it is Protected, only this form and forms derived from it can
    ''' name the type to throw or catch it.
    ''' </summary>
    Protected Class ExecGVPException
        Inherits Exception
        Public Sub New()
            MyBase.New("GVP sendo executado para atualização de versões!")
        End Sub
    End Class
#End Region

#Region " Métodos "

    ''' <summary>
    ''' Returns an empty string when no moMDIvb6 object is set, so callers cannot tell a missing
    ''' object from a key whose value is empty. Otherwise the section and key go straight to
    ''' moMDIvb6.LeConfiguracao.
    ''' </summary>
    Public Function LeConfiguracao(ByVal sSecao As String, ByVal sChave As String) As String
        Try
            If moMDIvb6 Is Nothing Then Return ""
            Return moMDIvb6.LeConfiguracao(sSecao, sChave)
        Catch ex As Exception
            ' Rewraps any failure in a plain Exception with the same message, keeping the original
            ' as InnerException so its type and stack trace stay reachable.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region " Eventos das MDI-FORM "

#Region " Janela - CaminhoImagemFundo - BackGround "

    Private Sub frmMDIpadrao_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        BackgroundImageLayout = BackgroundImageLayout
    End Sub

    ''' <summary>
    ''' True only between ResizeBegin and ResizeEnd, which Windows Forms raises when the user sizes
    ''' or moves the form. Code reacting to Resize can check it to put off heavy work until the drag
    ''' ends. Size changes made from code leave it False.
    ''' </summary>
    Friend ReadOnly Property Resizing() As Boolean
        Get
            Return mbResizing
        End Get
    End Property
    Private Sub frmMDIpadrao_ResizeBegin(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeBegin
        mbResizing = True
    End Sub

    Private Sub frmMDIpadrao_ResizeEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeEnd
        mbResizing = False
    End Sub

#End Region

#End Region

#Region "ProgressBar"
    ''' <summary>
    ''' The explicit values skip 4, so stored or compared numbers must go through these members
    ''' rather than assume a contiguous range.
    ''' </summary>
    Private Enum enMostrarProgressBar
        MostrarBlocos = 1
        MostrarAnimacao = 2
        Atualizar = 3
        Esconder = 5
        EsconderImediatamente = 6
    End Enum

#End Region

#Region " Logon "

    ''' <summary>
    ''' Members take the implicit values 0, 1 and 2, so a variable of this type that is never
    ''' assigned reads as Inicializacao.
    ''' </summary>
    Private Enum OrigemChamadaLogon
        Inicializacao
        OutraAplicacao
        Menu
    End Enum

#End Region

#Region " ItemMenuClicado "
    ''' <summary>
    ''' Both parameters are ByRef, so a handler can rewrite the menu name and set bItemUtilizado to
    ''' tell the raiser it dealt with the item. With several handlers attached, each one sees the
    ''' values left by the one before.
    ''' </summary>
    Public Delegate Sub ItemMenuClicadoEventHandler(ByRef sNomeMenu As String, ByRef bItemUtilizado As Boolean)
#End Region

#Region " Delegates "
    ''' <summary>
    ''' These delegates take no sender and no event arguments, so a handler bound to one of them
    ''' learns only that the event happened, not which control raised it or with what data.
    ''' </summary>
    Public Delegate Sub AutoSizeChangedEventHandler()
    Public Delegate Sub AutoValidateChangedEventHandler()
    Public Delegate Sub BackColorChangedEventHandler()
    Public Delegate Sub BackgroundImageChangedEventHandler()
    Public Delegate Sub BackgroundImageLayoutChangedEventHandler()
    Public Delegate Sub BindingContextChangedEventHandler()
    Public Delegate Sub CausesValidationChangedEventHandler()
    Public Delegate Sub ChangeUICuesEventHandler()
    Public Delegate Sub ClickEventHandler()
    Public Delegate Sub ClientSizeChangedEventHandler()
    Public Delegate Sub ClosedEventHandler()
    Public Delegate Sub ClosingEventHandler()
    Public Delegate Sub ContextMenuChangedEventHandler()
    Public Delegate Sub ContextMenuStripChangedEventHandler()
    Public Delegate Sub ControlAddedEventHandler()
    Public Delegate Sub ControlRemovedEventHandler()
    Public Delegate Sub CursorChangedEventHandler()
    Public Delegate Sub DisposedEventHandler()
    Public Delegate Sub DockChangedEventHandler()
    Public Delegate Sub DoubleClickEventHandler()
    Public Delegate Sub DragDropEventHandler()
    Public Delegate Sub DragEnterEventHandler()
    Public Delegate Sub DragLeaveEventHandler()
    Public Delegate Sub DragOverEventHandler()
    Public Delegate Sub EnabledChangedEventHandler()
    Public Delegate Sub EnterEventHandler()
    Public Delegate Sub FontChangedEventHandler()
    Public Delegate Sub ForeColorChangedEventHandler()
    Public Delegate Sub GiveFeedbackEventHandler()
    Public Delegate Sub GotFocusEventHandler()
    Public Delegate Sub HandleCreatedEventHandler()
    Public Delegate Sub HandleDestroyedEventHandler()
    Public Delegate Sub HelpButtonClickedEventHandler()
    Public Delegate Sub HelpRequestedEventHandler()
    Public Delegate Sub ImeModeChangedEventHandler()
    Public Delegate Sub InputLanguageChangedEventHandler()
    Public Delegate Sub InputLanguageChangingEventHandler()
    Public Delegate Sub InvalidatedEventHandler()
    Public Delegate Sub KeyDownEventHandler()
    Public Delegate Sub KeyPressEventHandler()
    Public Delegate Sub KeyUpEventHandler()
    Public Delegate Sub LayoutEventHandler()
    Public Delegate Sub LeaveEventHandler()
    Public Delegate Sub LocationChangedEventHandler()
    Public Delegate Sub LostFocusEventHandler()
    Public Delegate Sub MarginChangedEventHandler()
    Public Delegate Sub MaximizedBoundsChangedEventHandler()
    Public Delegate Sub MaximumSizeChangedEventHandler()
    Public Delegate Sub MdiChildActivateEventHandler()
    Public Delegate Sub MenuCompleteEventHandler()
    Public Delegate Sub MenuStartEventHandler()
    Public Delegate Sub MinimumSizeChangedEventHandler()
    Public Delegate Sub MouseCaptureChangedEventHandler()
    Public Delegate Sub MouseClickEventHandler()
    Public Delegate Sub MouseDoubleClickEventHandler()
    Public Delegate Sub MouseDownEventHandler()
    Public Delegate Sub MouseEnterEventHandler()
    Public Delegate Sub MouseHoverEventHandler()
    Public Delegate Sub MouseLeaveEventHandler()
    Public Delegate Sub MouseMoveEventHandler()
    Public Delegate Sub MouseUpEventHandler()
    Public Delegate Sub MouseWheelEventHandler()
    Public Delegate Sub MoveEventHandler()
    Public Delegate Sub PaddingChangedEventHandler()
    Public Delegate Sub PaintEventHandler()
    Public Delegate Sub ParentChangedEventHandler()
    Public Delegate Sub PreviewKeyDownEventHandler()
    Public Delegate Sub QueryAccessibilityHelpEventHandler()
    Public Delegate Sub QueryContinueDragEventHandler()
    Public Delegate Sub RegionChangedEventHandler()
    Public Delegate Sub RightToLeftChangedEventHandler()
    Public Delegate Sub RightToLeftLayoutChangedEventHandler()
    Public Delegate Sub ScrollEventHandler()
    Public Delegate Sub ShownEventHandler()
    Public Delegate Sub SizeChangedEventHandler()
    Public Delegate Sub StyleChangedEventHandler()
    Public Delegate Sub SystemColorsChangedEventHandler()
    Public Delegate Sub TabIndexChangedEventHandler()
    Public Delegate Sub TabStopChangedEventHandler()
    Public Delegate Sub TextChangedEventHandler()
    Public Delegate Sub ValidatedEventHandler()
    Public Delegate Sub ValidatingEventHandler()
    Public Delegate Sub VisibleChangedEventHandler()
#End Region

End Class
