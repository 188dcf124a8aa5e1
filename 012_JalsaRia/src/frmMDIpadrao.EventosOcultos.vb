' Hides a long run of inherited Form events from designers and from code that goes through this
' class. It does this by redeclaring each event with Shadows under the same name and tagging it so
' the Properties window and IntelliSense leave it out. Each new event uses its own delegate type
' named after the event. Because Shadows hides by name, a Handles clause or AddHandler written
' against a frmMDIpadrao reference binds to these new events, while the base Form keeps raising
' its own. Nothing in this file raises the new events.
Imports System.ComponentModel

Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

#Region "Controle de Form ChildWindow - Eventos, Declarações, etc..."

    ''' <summary>
    ''' Browsable(False) keeps the event out of the designer's Events list, and
    ''' EditorBrowsable(Never) keeps it out of code completion; the two attributes appear in either
    ''' order through the file, which makes no difference.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event EnabledChanged As EnabledChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event Enter As EnterEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event FontChanged As FontChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event ForeColorChanged As ForeColorChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event GiveFeedback As GiveFeedbackEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event GotFocus As GotFocusEventHandler
    ''' <summary>
    ''' HandleCreated and HandleDestroyed are shadowed like the rest, so a subscriber written
    ''' against this class is not told when the base Form creates or releases its window handle;
    ''' overriding OnHandleCreated or OnHandleDestroyed still reaches those moments.
    ''' </summary>
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event HandleCreated As HandleCreatedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event HandleDestroyed As HandleDestroyedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event HelpButtonClicked As HelpButtonClickedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event HelpRequested As HelpRequestedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event ImeModeChanged As ImeModeChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event InputLanguageChanged As InputLanguageChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event InputLanguageChanging As InputLanguageChangingEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event Invalidated As InvalidatedEventHandler
    ''' <summary>
    ''' Keystrokes still raise the base Form's KeyDown, KeyPress and KeyUp, which a Form-typed
    ''' reference can reach; a handler attached through this class runs only when this class itself
    ''' raises the shadowing event with RaiseEvent.
    ''' </summary>
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event KeyDown As KeyDownEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event KeyPress As KeyPressEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event KeyUp As KeyUpEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event Layout As LayoutEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event Leave As LeaveEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event LocationChanged As LocationChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event LostFocus As LostFocusEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MarginChanged As MarginChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MaximizedBoundsChanged As MaximizedBoundsChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MaximumSizeChanged As MaximumSizeChangedEventHandler
    ''' <summary>
    ''' MdiChildActivate is how an MDI parent learns which child became active, so listeners that
    ''' need activation changes must subscribe through a Form-typed reference; attaching through
    ''' this class reaches only the shadowing declaration.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MdiChildActivate As MdiChildActivateEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MenuComplete As MenuCompleteEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MenuStart As MenuStartEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MinimumSizeChanged As MinimumSizeChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MouseCaptureChanged As MouseCaptureChangedEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MouseClick As MouseClickEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MouseDoubleClick As MouseDoubleClickEventHandler
    ''' <summary>
    ''' The mouse events are hidden the same way, so mouse input goes on raising the base events and
    ''' the shadowing ones stay silent unless raised in this class.
    ''' </summary>
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MouseDown As MouseDownEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MouseEnter As MouseEnterEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MouseHover As MouseHoverEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MouseLeave As MouseLeaveEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MouseMove As MouseMoveEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event MouseUp As MouseUpEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event MouseWheel As MouseWheelEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event Move As MoveEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Shadows Event PaddingChanged As PaddingChangedEventHandler
    ''' <summary>
    ''' Painting is unaffected, since the base Form still raises its own Paint; subscribing to Paint
    ''' on this type does not hook the repaint, while overriding OnPaint does.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event Paint As PaintEventHandler
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event ParentChanged As ParentChangedEventHandler
    ''' <summary>
    ''' The same attribute pair and Shadows keyword are needed on any event added here; without
    ''' Shadows, VB warns that the event hides the inherited one.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)>
    Public Shadows Event PreviewKeyDown As PreviewKeyDownEventHandler


#End Region

End Class
