' Sets up the list user control and links it to its parent form. The constructor runs designer
' initialization, turns on zero-based row and column indexing and reads a side-button preference
' from the global MDI object when it exists. It then lays out the close button, grid panel and
' side-button start height, creates the menu handler and wires the footer buttons. When the
' control is placed on a form at run time, OnParentChanged builds a permissions helper for that
' form.
Imports System.Drawing.Image
Imports ObveTra

Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

#Region " Variáveis"

    ''''''''''''''''''''''''''''''''''
    '' Eventos do controle
    ''''''''''''''''''''''''''''''''''
    Public Event SelectionChanged As SelectionChangedEventHandler
    Public Event ItemCheckBoxChanged As ItemCheckBoxChangedEventHandler

    Public Event BotaoLocalizarEnvia As BotaoLocalizarEnviaEventHandler

    Public Event HabilitaItensMenuLista As HabilitaItensMenuListaEventHandler
    Public Event BotaoOKClick As BotaoOKClickEventHandler
    Public Event BotaoCancelarClick As BotaoCancelarClickEventHandler
    ' Ocorre antes de abrir o menu
    Public Event AntesAbrirSubMenu As AntesAbrirSubMenuEventHandler

    Public Event AntesIniciarImpressao As AntesIniciarImpressaoEventHandler
    Public Event AntesDeMoverItem As AntesDeMoverItemEventHandler

    Public Event ListaDragLeave As ListaDragLeaveEventHandler
    Public Event ListaDragDrop As ListaDragDropEventHandler
    Public Event ListaDragOver As ListaDragOverEventHandler

    Public Event ListCleared As ListClearedEventHandler

    Private WithEvents moColunasED As ListaColunaED = New ListaColunaED()

    Private WithEvents moTrataMenu As CTrataMenu

#End Region

#Region " Construtor"

    Public Sub New()

        ' Chamada necessária ao Windows Form Designer.
        InitializeComponent()

        mbControlesExternos = True

        m_linhaColunaBaseZERO = True
        ' The column editor gets the same zero-based flag, so both use the same index base.
        moColunasED.SetaBaseIndiceZERO(m_linhaColunaBaseZERO)

        ' Both null checks are needed because either the global MDI object or its interface may be
        ' missing; then the preference keeps its default.
        If goMDI IsNot Nothing Then
            If goMDI.objInterface IsNot Nothing Then
                Me.mbPrefForcarBotoesLaterais = goMDI.objInterface.ForcarBotoesItensMenu
            End If
        End If

        Try

            miAlturaCabecalhoLista = dgvLista.ColumnHeadersHeight

            ' This puts the close button 5 pixels in from the right edge; for a control 300 wide
            ' and a button 20 wide, X = 275.
            btnFechar.Location = _
                    New Drawing.Point(Me.Width - btnFechar.Width - 5, _
                                      miAlturaBtnFechar)

            panelGrid.Width = LarguraDoGrid

            ' Side buttons start 10 pixels below Localizar or 30 below Ajuda, whichever is checked
            ' first and visible; for example, Localizar at Y = 40 gives 50.
            If btnLocalizar.Visible Then

                Me.m_posicaoYBotaoLateral = btnLocalizar.Location.Y + 10

            ElseIf btnAjuda.Visible Then

                Me.m_posicaoYBotaoLateral = btnAjuda.Location.Y + 30

            Else
                Me.m_posicaoYBotaoLateral = Me.panelGrid.Location.Y
            End If

            btnLocalizar.Text = Me.BotaoLocalizarText

            moTrataMenu = New CTrataMenu(Me)
            dgvLista.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText

            AtualizaBotoesLaterais()

            ' All three footer buttons share one BotaoClick handler.
            AddHandler btnImprimirRodape.Click, AddressOf BotaoClick
            AddHandler btnMaisRodape.Click, AddressOf BotaoClick
            AddHandler btnAjuda.Click, AddressOf BotaoClick

            Me.lblStbItensNaLista.Text = "0 " & Me.msContadorPlural

            Me.InfoStatus = ""

        Catch objectError As Exception
            ' The error is rethrown with its message, and the original exception is kept as the
            ' inner exception.
            Throw New Exception(objectError.Message, objectError)
        End Try

    End Sub

#End Region

    Friend ReadOnly Property PrefForcarBotoesLaterais() As Boolean
        Get
            Return mbPrefForcarBotoesLaterais
        End Get
    End Property

    Protected Overrides Sub OnParentChanged(ByVal e As System.EventArgs)

        MyBase.OnParentChanged(e)

        Try
            ' The helper is built only at run time and only when a containing form is found;
            ' otherwise moBtnPerm is left as it was. Errors here go to TrataErro and are not
            ' thrown to the caller.
            If Not CFunGen.DesignMode Then
                If Me.Parent IsNot Nothing Then
                    If Me.Parent.FindForm() IsNot Nothing Then
                        moBtnPerm = New CBtnPermissoes(Me.Parent.FindForm)
                    End If
                End If
            End If
        Catch objectError As Exception
            TrataErro(objectError)
        End Try

    End Sub

End Class
