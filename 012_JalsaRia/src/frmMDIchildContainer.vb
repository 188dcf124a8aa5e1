''' <summary>
''' Hosts a separate top-level window, known by its window handle, inside the MDI parent by
''' reparenting it with SetParent, and keeps the two windows in step. OpenForm or AssociaForm must
''' run first, because they fill the fields holding the source form object, its handle and a helper
''' object that reads and changes that window's caption, size, border and start position. A timer
''' then polls the helper. It closes this container once the hosted window is gone, repositions the
''' container in associated mode, or shows queued messages otherwise. The Move, Resize and
''' FormClosing handlers pass this container's location, size and closing on to the hosted window.
''' </summary>
Public Class frmMDIchildContainer

#Region "WIN32"
    Declare Function SetParent Lib "user32.dll" (ByVal hWndChild As Integer, ByVal hWndNewParent As Integer) As Integer
    Declare Function GetParent Lib "user32.dll" (ByVal hWnd As Integer) As Integer
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hwnd As Integer) As Integer
    Private Declare Function LockWindowUpdate Lib "user32.dll" (ByVal hwndLock As Integer) As Integer

    Public Declare Auto Function SetWindowPos Lib "user32.dll" ( _
                           ByVal hWnd As IntPtr, _
                           ByVal hWndInsertAfter As IntPtr, _
                           ByVal X As Integer, _
                           ByVal Y As Integer, _
                           ByVal cx As Integer, _
                           ByVal cy As Integer, _
                           ByVal uFlags As Integer) As Boolean
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2

    Private Const WM_NCACTIVATE As Integer = &H86
    Private Const WM_ACTIVATEAPP As Integer = &H1C
    Private Const WM_ACTIVATE As Integer = &H6
    Private Const WM_MOUSEACTIVATE As Integer = &H21
    Private Const WM_SYSCOMMAND As Integer = &H112

#End Region

    ''' <summary>
    ''' mbFormAssociado picks the mode: it becomes True only in AssociaForm and stays False through
    ''' OpenForm, which changes how the timer, LostFocus and Resize behave.
    ''' </summary>
    Dim frmOrigem As Object, mbFormAssociado As Boolean = False, mobjClsFormsInstance As Object
    Dim mstrFormName As String = "", mintFormHandle As Integer
    ''' <summary>
    ''' Set while the MDI parent reports Resizing; the next tick clears it and skips one reposition.
    ''' </summary>
    Dim mbResize As Boolean = False

    Private Enum eBorderSyles
        vbBSNone = 0
        vbFixedSingle = 1
        vbSizable = 2
        vbFixedDouble = 3
        vbFixedToolWindow = 4
        vbSizableToolWindow = 5
    End Enum

    ''' <summary>
    ''' Makes this container a 1x1 borderless MDI child and moves the source window into the
    ''' container's own parent, so the two become siblings; the timer then positions the container
    ''' from the source window's coordinates.
    ''' </summary>
    Friend Sub AssociaForm(ByRef oFrmOrigemVB6 As Object, ByVal objFormsInstance As Object, ByRef oMDI As Object)

        Dim iHandleParent As Integer
        frmOrigem = oFrmOrigemVB6
        mobjClsFormsInstance = objFormsInstance
        mintFormHandle = frmOrigem.hWnd
        MdiParent = oMDI

        ' MdiParent is assigned just above, so this parent is the MDI client area rather than the
        ' desktop.
        iHandleParent = GetParent(Me.Handle.ToInt32())
        Me.Text = frmOrigem.Caption
        Me.ControlBox = False

        'Set form style 
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Show()

        ' Shrinking to 1x1 after Show keeps the container practically invisible while it stays an
        ' MDI child.
        Me.Size = New System.Drawing.Size(1, 1)
        SetParent(mintFormHandle, iHandleParent)

        ' 2 is vbSizable in eBorderSyles.
        mobjClsFormsInstance.SetWindowBorderStyle(mintFormHandle, 2)
        ' From here the timer syncs position instead of relaying messages, and Resize and
        ' LostFocus stop forwarding.
        mbFormAssociado = True

        tmr.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies caption, size, border and start position from the foreign window onto this container,
    ''' removes that window's own border, and makes it a child of this container; a handle of zero
    ''' or below only shows an error.
    ''' </summary>
    Friend Sub OpenForm(ByVal objMDIForm As Object, ByVal formOrigem As Object, ByVal objFormsInstance As Object)
        Dim strCaption As String, iWidth As Integer, iHeight As Integer, eFormBorderStyle As eBorderSyles
        Dim iStartPosition As Integer

        frmOrigem = formOrigem
        mstrFormName = formOrigem.Name
        mintFormHandle = formOrigem.hWnd()
        mobjClsFormsInstance = objFormsInstance

        If mintFormHandle > 0 Then
            ' Freezes redrawing of the foreign window while it is restyled; released by
            ' LockWindowUpdate(0) after reparenting.
            Call LockWindowUpdate(mintFormHandle)
            strCaption = mobjClsFormsInstance.GetWindowTitle(mintFormHandle)
            iWidth = mobjClsFormsInstance.GetWindowWidth(mintFormHandle)
            iHeight = mobjClsFormsInstance.GetWindowHeight(mintFormHandle)
            eFormBorderStyle = mobjClsFormsInstance.GetWindowBorderStyle(mintFormHandle)

            ' Fixed styles also drop the maximize and minimize boxes; a value outside the enum
            ' leaves the designer's border style in place.
            Select Case eFormBorderStyle
                Case eBorderSyles.vbBSNone
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

                Case eBorderSyles.vbFixedSingle
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
                    MaximizeBox = False
                    MinimizeBox = False

                Case eBorderSyles.vbFixedDouble
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
                    MaximizeBox = False
                    MinimizeBox = False

                Case eBorderSyles.vbSizable
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable

                Case eBorderSyles.vbFixedToolWindow
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
                    MaximizeBox = False
                    MinimizeBox = False

                Case eBorderSyles.vbSizableToolWindow
                    FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
            End Select

            ' The container now draws the frame, so the hosted window's border is removed to avoid
            ' a double frame.
            mobjClsFormsInstance.SetWindowBorderStyle(mintFormHandle, eBorderSyles.vbBSNone)
            Me.Text = strCaption
            ' ClientSize matches the hosted window, so the outer Size adds this container's
            ' border; using that outer Size as MinimumSize stops the user shrinking it below the
            ' content.
            Me.ClientSize = New Size(iWidth, iHeight)
            Me.MinimumSize = New Size(Me.Size.Width, Me.Size.Height)
            Me.MdiParent = objMDIForm
            ' 0 means manual placement, 1 or 2 center on screen, 3 the Windows default; any other
            ' value keeps the current StartPosition.
            iStartPosition = mobjClsFormsInstance.GetStartUpPosition(mintFormHandle)
            If iStartPosition = 0 Then
                Me.StartPosition = FormStartPosition.Manual
            ElseIf iStartPosition = 1 Or iStartPosition = 2 Then
                Me.StartPosition = FormStartPosition.CenterScreen
            ElseIf iStartPosition = 3 Then
                Me.StartPosition = FormStartPosition.WindowsDefaultLocation
            End If
            Me.Show()
            ' Reparenting after Show ensures this container's handle exists and is visible.
            SetParent(mintFormHandle, Me.Handle.ToInt32)

            'Chama as procs para definir se a janela foi ativada
            SendMessage(Me.MdiParent.Handle.ToInt32, WM_NCACTIVATE, 1, 0)
            SetForegroundWindow(Me.Handle.ToInt32)
            LockWindowUpdate(0)

            Dim objParentForm As Object

            'cria um objeto (vbPegaparent) onde ira retornar o form parent 
            objParentForm = CType(objMDIForm, frmMDIpadrao).objInterface.CreateInstanceFrmParent
            'passa o forms.instance para o formulario child
            objParentForm.frmParent = Me

            'passa o object do formulário parent para o formulário chield (frmOrigem)
            frmOrigem.frmParent = objParentForm

            'inicia o timer
            tmr.Enabled = True
        Else
            MsgBox("Ocorreu um erro ao abrir a janela. Tente novamente")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped first so no tick runs against fields being cleared; On Error Resume
    ''' Next lets the cleanup continue if a helper call fails.
    ''' </summary>
    Private Sub frmContrainer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' When tmr_Tick closes the form it has already cleared frmOrigem, so CloseForm is not sent
        ' twice.
        If Not frmOrigem Is Nothing Then
            tmr.Enabled = False
            On Error Resume Next
            frmOrigem.frmParent = Nothing
            mobjClsFormsInstance.CloseForm(mintFormHandle)
            frmOrigem = Nothing
            mobjClsFormsInstance = Nothing
        End If

    End Sub

    Private Sub frmMDIchildContainer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub frmMDIchildContainer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' In OpenForm mode, keeps the MDI parent's caption drawn as active when focus passes into the
    ''' hosted window.
    ''' </summary>
    Private Sub frmContrainer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If mbFormAssociado = False Then SendMessage(Me.MdiParent.Handle.ToInt32, WM_NCACTIVATE, 1, 0)
    End Sub

    ''' <summary>
    ''' Moves the source window to this container's screen position, while the MDI parent is not
    ''' resizing.
    ''' </summary>
    Private Sub frmMDIchildContainer_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Dim lLeftVBDiff As Integer, lTopVBDiff As Integer
        If DirectCast(Me.MdiParent, frmMDIpadrao).Resizing Then
            mbResize = True
            Exit Sub
        End If

        ' tmr_Tick disables the timer before setting Me.Location, so Move events it causes skip
        ' this block and do not push the position back, which prevents a feedback loop.
        If tmr.Enabled = True Then
            tmr.Enabled = False
            On Error Resume Next
            ' Screen position is the container location plus the parent location, e.g. (50,40) +
            ' (100,80) = (150,120); both added offsets are 0 as declared.
            frmOrigem.Move(Me.Location.X + Me.MdiParent.Location.X + lLeftVBDiff, Me.Location.Y + Me.MdiParent.Location.Y + lTopVBDiff)
            tmr.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Forwards the client size only in OpenForm mode; mstrFormName is empty until OpenForm sets
    ''' it, which also skips resize events raised before that.
    ''' </summary>
    Private Sub frmContrainer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If mbFormAssociado = False Then
            On Error Resume Next
            If mstrFormName = "" Then Exit Sub

            mobjClsFormsInstance.ResizeForm(mintFormHandle, Me.ClientSize.Width, Me.ClientSize.Height)

        End If
    End Sub


    ''' <summary>
    ''' The timer is off while a tick runs and is turned back on at the end, except on the close
    ''' path.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr.Tick
        ' Coloca o Objeto do Form dentro do form Pai
        On Error Resume Next
        Dim mblnInUse As Boolean
        Dim strMessage As String, strprompt As String
        Dim mensagem As String
        Dim lCenterFormLeft As Long, lCenterFormTop As Long

        If DirectCast(Me.MdiParent, frmMDIpadrao).Resizing Then
            mbResize = True
            Exit Sub
        End If
        tmr.Enabled = False

        ' The helper reports whether the hosted window still exists.
        mblnInUse = mobjClsFormsInstance.IsFormOpen(mintFormHandle)

        ' Fields are cleared before Close, so FormClosing finds frmOrigem empty and skips its own
        ' cleanup.
        If Not mblnInUse Then
            mobjClsFormsInstance.CloseForm(mintFormHandle)
            mobjClsFormsInstance = Nothing
            frmOrigem = Nothing
            Me.Close()
            Exit Sub
        End If

        If mbFormAssociado Then
            ' Repositioning is skipped while the MDI parent is minimized.
            If Not Me.MdiParent.WindowState = FormWindowState.Minimized Then
                ' APLICA AJUSTE PARA CENTRALIZAR O OBJECT FRAME
                lCenterFormLeft = 0
                lCenterFormTop = 0

                ' The first tick after a parent resize only logs and clears the flag, leaving the
                ' location unchanged once.
                If mbResize Then
                    Console.Out.WriteLine("Resizing " & CStr(frmOrigem.ScaleX(frmOrigem.Left, 1, 3)) & ", " & Me.MdiParent.Location.X.ToString)
                    mbResize = False
                Else
                    ' ScaleX and ScaleY convert to pixels (mode 3) from twips (mode 1) or the
                    ' form's ScaleMode; subtracting the parent location gives MDI coordinates.
                    ' E.g. Left 1500 twips = 100 px at 15 twips per pixel, plus a width of 300 px,
                    ' minus a parent X of 20, gives 380.
                    Me.Location = New Point(frmOrigem.ScaleX(frmOrigem.Left, 1, 3) + frmOrigem.ScaleX(frmOrigem.ScaleWidth, frmOrigem.ScaleMode, 3) - Me.MdiParent.Location.X - lCenterFormLeft, frmOrigem.ScaleY(frmOrigem.Top, 1, 3) + frmOrigem.ScaleY(frmOrigem.ScaleHeight, frmOrigem.ScaleMode, 3) - Me.MdiParent.Location.Y - lCenterFormTop)
                End If
            End If
        Else
            strMessage = ""
            strprompt = ""
            ' strprompt is passed in empty and then used as the message box title.
            mensagem = mobjClsFormsInstance.GetMessage(mintFormHandle, strprompt)
            If Not mensagem = "" Then
                ' The message is deleted before the modal box opens, so it is shown only once.
                mobjClsFormsInstance.DeleteMessage()
                MsgBox(mensagem, MsgBoxStyle.OKOnly, strprompt)
            End If
        End If
        ' Restarts polling after a successful pass.
        tmr.Enabled = True
    End Sub

End Class
