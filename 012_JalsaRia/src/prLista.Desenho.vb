' Draws the list control's extra chrome on each paint and keeps its footer buttons, move buttons
' and their menu items enabled to match the grid. A resize or a layout property sets mbResizing,
' and the next paint clears the background once and resets the flag. The same paint draws a frame
' around the default search button and the criteria bar, and places the two item-move buttons
' around the grid's vertical middle. Menu-adding wrappers raise mbAddingMenu around each call into
' moTrataMenu. The close button either confirms a dialog or closes the hosting form.
#Region "Imports"
Imports System.ComponentModel
#End Region


Partial Public Class prLista : Inherits UserControl


#Region " Windows Form Designer generated code "
#End Region

    '----------------------------------------------------------
    '----------------------------------------------------------
    '----------------------------------------------------------
    '----------------------------------------------------------
    Private Sub ucLista_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Besides e.Graphics, a second Graphics is taken from the window handle so drawing is not
        ' limited to the paint clip; the Finally block disposes it.
        Dim loGraphics As Graphics = Nothing
        Dim lnX1f As Single
        Dim lnY1f As Single
        Dim lnX2f As Single
        Dim lnY2f As Single
        Dim loItem As CItemMenu
        Dim liAlt As Integer
        Dim loPt(0 To 7) As PointF
        Dim liCrGridInt1 As Integer
        Dim liCrGridInt2 As Integer
        Dim liCrGridInt3 As Integer
        Dim liCrGridInt4 As Integer

        Dim liBtSz As Integer
        Dim liBtnMovCima As Integer
        Dim liBtnMovBaixo As Integer

        Try

            If Not Me.Visible Then Me.Visible = True


            If Not Me.DesignMode Then
                ' The menus are built only once, on the first runtime paint on a form. They are
                ' never built in the designer. A paint before the list sits on its form (Mono paints
                ' while the form's InitializeComponent still sets the list up), or before its form is
                ' shown (Mono paints the list that frmPesquisaPenalidade's constructor fills, before
                ' ShowForm gives the form to the main window), waits for the next.
                If Not mbFezPaint And Me.ParentForm IsNot Nothing AndAlso Me.ParentForm.Visible Then
                    mbFezPaint = True
                    moTrataMenu.InicializarMenus()
                End If

                '--- Em tempo de execuçao ajusta o modo como será desenhado o grid-------
                If dgvLista.RowCount > 0 Then
                    ' With rows, each button takes its Botao property value, and the matching menu
                    ' item gets the same Enabled value. The item is found through NomeEquivalente
                    ' of the button name and may not exist, hence the Nothing checks.
                    Me.btnMaisRodape.Enabled = Me.BotaoRodapeEnable
                    loItem = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnMaisRodape.Name))
                    If Not loItem Is Nothing Then
                        loItem.Enabled = Me.BotaoRodapeEnable
                    End If

                    Me.btnImprimirRodape.Enabled = Me.BotaoImprimirEnable
                    loItem = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnImprimirRodape.Name))
                    If Not loItem Is Nothing Then loItem.Enabled = Me.BotaoImprimirEnable

                    Me.prBtnMovimCima.Enabled = Me.BotaoMovCima
                    Me.prBtnMovimBaixo.Enabled = Me.BotaoMovBaixo
                Else

                    ' With an empty grid the footer and move buttons, and their menu items, are
                    ' disabled whatever the Botao properties say.
                    Me.btnMaisRodape.Enabled = False

                    loItem = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnMaisRodape.Name))
                    If Not loItem Is Nothing Then
                        loItem.Enabled = False
                    End If
                    Me.btnImprimirRodape.Enabled = False
                    loItem = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnImprimirRodape.Name))
                    If Not loItem Is Nothing Then loItem.Enabled = False

                    Me.prBtnMovimCima.Enabled = False
                    Me.prBtnMovimBaixo.Enabled = False
                End If

            End If

            loGraphics = Graphics.FromHwnd(Me.Handle)

            ' The flag is cleared here, so a resize triggers only one background clear.
            If mbResizing Then
                If Not Me.Parent Is Nothing Then
                    ' And evaluates both sides. The clear is skipped only when the parent is a
                    ' TabPage and the back color's name equals Transparent's, so the tab page's
                    ' own background stays visible.
                    If TypeOf Me.Parent Is TabPage And MyBase.BackColor.Name = Color.Transparent.Name Then
                        liAlt = 0
                    Else
                        liAlt = 1
                    End If
                Else
                    liAlt = 1
                End If

                If liAlt <> 0 Then loGraphics.Clear(MyBase.BackColor)
                mbResizing = False
            End If

            '-------------- BOTAO LOCALIZAR default --------------------
            If Me.BotaoLocalizarDefault And Me.btnLocalizar.Visible Then
                ' The rectangle sits one pixel outside the button on the left and top and on its
                ' right and bottom edges.
                liCrGridInt1 = Me.btnLocalizar.Location.X - 1
                liCrGridInt2 = Me.btnLocalizar.Location.Y - 1
                liCrGridInt3 = Me.btnLocalizar.Location.X + Me.btnLocalizar.Size.Width
                liCrGridInt4 = Me.btnLocalizar.Location.Y + Me.btnLocalizar.Size.Height


                liBtSz = 3

                ' Eight points give an outline with 3-pixel cut corners. Button at (10,20), size
                ' 75x23: X1=9, Y1=19, X3=85, Y4=43, so the points run (9,22), (9,40), (12,43),
                ' (82,43), (85,40), (85,22), (82,19), (12,19).
                loPt(0) = New PointF(liCrGridInt1, liCrGridInt2 + liBtSz)
                loPt(1) = New PointF(liCrGridInt1, liCrGridInt4 - liBtSz)
                loPt(2) = New PointF(liCrGridInt1 + liBtSz, liCrGridInt4)
                loPt(3) = New PointF(liCrGridInt3 - liBtSz, liCrGridInt4)
                loPt(4) = New PointF(liCrGridInt3, liCrGridInt4 - liBtSz)
                loPt(5) = New PointF(liCrGridInt3, liCrGridInt2 + liBtSz)
                loPt(6) = New PointF(liCrGridInt3 - liBtSz, liCrGridInt2)
                loPt(7) = New PointF(liCrGridInt1 + liBtSz, liCrGridInt2)

                ' The same outline goes to both the clipped paint surface and the whole-window
                ' surface.
                e.Graphics.DrawPolygon(Pens.Black, loPt)
                loGraphics.DrawPolygon(Pens.Black, loPt)

            End If

            ' BarraCriteriosLargura is used as the right X coordinate, not as a width. The frame's
            ' vertical span starts 2 pixels below btnFechar's top and ends BarraCriteriosAltura
            ' below it.
            lnX1f = Me.panelGrid.Location.X
            lnY1f = Me.btnFechar.Location.Y + 2
            lnX2f = Me.BarraCriteriosLargura
            lnY2f = Me.btnFechar.Location.Y + Me.BarraCriteriosAltura

            ' The criteria bar frame is drawn only when the bar is visible and moTab is Nothing.
            If Me.mbBarraCriteriosVisivel And Me.moTab Is Nothing Then
                Dim liParam As Integer = 0
                'Este parametro foi mantido na tentativa de se adaptar a BARRA DE CRITERIOS para o Visual studio
                ' Se não quizer mudar nada, deixe-o zero.

                If liParam = 0 Then
                    ' Light lines on top and left and dark lines on bottom and right give a raised
                    ' border, two pixels deep.
                    loGraphics.DrawLine(Pens.White, lnX1f, lnY1f, lnX2f, lnY1f)
                    loGraphics.DrawLine(Pens.White, lnX1f, lnY1f, lnX1f, lnY2f)
                    loGraphics.DrawLine(Pens.AntiqueWhite, lnX1f + 1, lnY1f + 1, lnX2f - 1, lnY1f + 1)
                    loGraphics.DrawLine(Pens.AntiqueWhite, lnX1f + 1, lnY1f + 1, lnX1f + 1, lnY2f - 1)

                    loGraphics.DrawLine(Pens.DarkGray, lnX2f - 1, lnY1f + 1, lnX2f - 1, lnY2f - 1)
                    loGraphics.DrawLine(Pens.DarkGray, lnX1f + 1, lnY2f - 1, lnX2f - 1, lnY2f - 1)

                    loGraphics.DrawLine(Pens.Gray, lnX2f, lnY1f, lnX2f, lnY2f)
                    loGraphics.DrawLine(Pens.Gray, lnX1f, lnY2f, lnX2f, lnY2f)
                Else
                    loGraphics.DrawRectangle(Pens.Gray, lnX1f, lnY1f, lnX2f - lnX1f, lnY2f - lnY1f)

                    loGraphics.DrawLine(Pens.WhiteSmoke, lnX1f + 1, lnY1f + 1, lnX2f - 1, lnY1f + 1)
                    loGraphics.DrawLine(Pens.WhiteSmoke, lnX1f + 1, lnY1f + 1, lnX1f + 1, lnY2f - 1)

                    loGraphics.DrawLine(Pens.WhiteSmoke, lnX2f + 1, lnY1f, lnX2f + 1, lnY2f + 1)
                    loGraphics.DrawLine(Pens.WhiteSmoke, lnX1f, lnY2f + 1, lnX2f + 1, lnY2f + 1)
                End If
            End If

            ' The up position is computed first because the down position is derived from it.
            liBtnMovCima = AlturaBtnMovCima()
            liBtnMovBaixo = AlturaBtnMovBaixo(liBtnMovCima)

            '---------------------CONFIGURANDO BOTOES DE MOVIMENTO DOS ITENS-------
            Select Case Me.m_botoesMovimentoItens
                ' NaoMostrar leaves both buttons where they are.
                Case enBotoesMovimentoItens.NaoMostrar
                Case enBotoesMovimentoItens.MostrarNaDireita
                    ' On the right, the buttons sit 5 pixels past the grid's right edge, measured
                    ' as the margin plus the grid width.
                    prBtnMovimBaixo.Location = New System.Drawing.Point(miMargemPadrao + Me.panelGrid.Width + 5, liBtnMovBaixo)
                    prBtnMovimCima.Location = New System.Drawing.Point(miMargemPadrao + Me.panelGrid.Width + 5, liBtnMovCima)
                Case enBotoesMovimentoItens.MostrarNaEsquerda
                    prBtnMovimBaixo.Location = New System.Drawing.Point(miMargemPadrao, liBtnMovBaixo)
                    prBtnMovimCima.Location = New System.Drawing.Point(miMargemPadrao, liBtnMovCima)
            End Select

        Catch loEx As Exception
            ' Errors are passed to CFunGen.TrataErro rather than thrown out of the paint handler.
            Call CFunGen.TrataErro(loEx)
        Finally
            If Not loGraphics Is Nothing Then loGraphics.Dispose()
        End Try
    End Sub
    '----------------------------------------------------------      

    '----------------------------------------------------------
    Private Sub ucLista_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try

            ' Only the flag is set here; the clear happens on the next paint.
            mbResizing = True

        Catch loEx As Exception
            Call CFunGen.TrataErro(loEx)
        End Try
    End Sub
    '----------------------------------------------------------
    Public Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Try

            ' In dialog mode the close button runs BotaoOK. Otherwise it closes the parent form,
            ' if there is one.
            If gbDialogo Then
                Me.BotaoOK()
            Else
                If Not Me.ParentForm Is Nothing Then
                    Me.ParentForm.Close()
                End If
            End If
        Catch loEx As Exception
            Call CFunGen.TrataErro(loEx)
        End Try
    End Sub
    '----------------------------------------------------------
    Public Function ItemMenu(ByVal key As String) As CItemMenu
        Try
            Return moTrataMenu.ItemMenu(key)
        Catch loEx As Exception
            ' The exception is thrown again with the same message and the original kept as its
            ' inner exception.
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Function

    Public Sub AdicionaMenu(ByVal oItemMenu As CItemMenu, Optional ByVal iIndex As Integer = -1)
        ' mbAddingMenu is true only for the duration of the call into moTrataMenu.
        mbAddingMenu = True
        moTrataMenu.AdicionaMenu(oItemMenu, iIndex)
        mbAddingMenu = False
    End Sub

    '----------------------------------------------------------

    Public Sub AdicionaMenuArray(ByVal oItensMenu() As CItemMenu)
        Dim liCont As Int16

        mbAddingMenu = True
        ' Nothing entries are skipped. HabilitarItensMenuEvento runs once after the whole batch,
        ' not once per item.
        For liCont = 0 To oItensMenu.Length - 1
            If Not oItensMenu(liCont) Is Nothing Then
                moTrataMenu.AdicionaMenuItem(oItensMenu(liCont))
            End If
        Next
        mbAddingMenu = False

        HabilitarItensMenuEvento()
    End Sub

    Public Sub AdicionaMenuArray(ByVal oItensMenu() As CItemMenuStruct)
        Dim liCont As Int16

        mbAddingMenu = True
        For liCont = 0 To oItensMenu.Length - 1
            ' Struct entries with no Nome are skipped.
            If oItensMenu(liCont).Nome <> "" Then
                moTrataMenu.AdicionaMenuItem(oItensMenu(liCont).ItemMenu)
            End If
        Next
        mbAddingMenu = False

        HabilitarItensMenuEvento()
    End Sub


    Public Sub AdicionaMenuItem(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean, Optional ByVal alturaBotao As Integer = 0)
        mbAddingMenu = True
        ' The typed Nothing selects the moTrataMenu overload that takes a CPermissao. Both
        ' overloads pass alturaBotao before the permission.
        moTrataMenu.AdicionaMenuItem(nome, titulo, geraBotao, alturaBotao, CType(Nothing, CPermissao))
        mbAddingMenu = False
    End Sub

    Public Sub AdicionaMenuItem(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean, ByVal objPermissao As CPermissao, ByVal alturaBotao As Int32)
        mbAddingMenu = True
        moTrataMenu.AdicionaMenuItem(nome, titulo, geraBotao, alturaBotao, objPermissao)
        mbAddingMenu = False
    End Sub
    '------------------------------------------------------------------------------------------------------------------------

    Public Property BotoesLaterais() As Boolean
        Get
            Return m_BotoesLaterais
        End Get
        Set(ByVal Value As Boolean)
            ' Each layout setter repositions the side buttons and status strip, then sets
            ' mbResizing. The immediate Refresh therefore repaints with a background clear.
            m_BotoesLaterais = Value
            AtualizaBotoesLaterais()
            AjustaStatusStrip()
            mbResizing = True
            Me.Refresh()
        End Set
    End Property
    Public Property BotoesAlinharAoTopoDoGrid() As Boolean

        Get
            Return m_BotoesAlinharAoTopoDoGrid
        End Get
        Set(ByVal Value As Boolean)

            m_BotoesAlinharAoTopoDoGrid = Value
            AtualizaBotoesLaterais()
            AjustaStatusStrip()
            mbResizing = True
            Me.Refresh()
        End Set
    End Property

    Public Property BotoesMovimentoItens() As enBotoesMovimentoItens

        Get
            Return m_botoesMovimentoItens
        End Get
        Set(ByVal Value As enBotoesMovimentoItens)
            ' Unlike the other setters, this one neither refreshes nor sets mbResizing. The
            ' buttons move to their new place on the next paint.
            m_botoesMovimentoItens = Value
            AtualizaBotoesLaterais()

        End Set
    End Property

    Private Function AlturaBtnMovCima() As Integer
        Try
            ' The up button ends at the grid's vertical middle, using the down button's height.
            ' Grid Top 40, Height 200, button height 24: 40 + 100 - 24 = 116.
            Return CInt(panelGrid.Top + ((panelGrid.Height / 2) - prBtnMovimBaixo.Height))
        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Function

    Private Function AlturaBtnMovBaixo(ByVal iBtnMovCimaAlt As Integer) As Integer
        Try
            ' The down button starts 5 pixels below the up button's bottom. Continuing the
            ' example, 116 + 24 + 5 = 145, so the pair straddles the middle at 140.
            Return iBtnMovCimaAlt + prBtnMovimBaixo.Height + 5
        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try

    End Function
End Class
