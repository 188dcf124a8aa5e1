' Dialog that either registers a new CNH penalty or shows an existing one read-only. Callers pick
' a CarregaForm overload, which stores the mode letter and opening type, sets the title and
' read-only state, shows the form through goGeral.ShowForm, then returns mbOK. On OK, the embedded
' ucPenaCNH control validates its input and fills a PenaCnhED, which in mode "I" is sent to the
' service's inclui method. The record it returns is kept in moPenaCnhED, so the first overload can
' hand it back by reference. The form height follows the control's TipoPenaChange event.
Imports ZALVORO.GpnPenaCnhWS
Imports JalsaRia.CFunGen

Public Class frmPenaCNH
    Dim msFuncao As String = ""
    ''' <summary>
    ''' Set to True only at the end of a successful OK click, so every overload returns False when
    ''' the user leaves without saving.
    ''' </summary>
    Dim mbOK As Boolean = False
    Dim moPenaCnhED As New PenaCnhED
    Dim m_enTipoAbertura As enTipoAberturaPenaCNH = enTipoAberturaPenaCNH.enLista

    Private mbFezPaint As Boolean = False
    ''' <summary>
    ''' Tipos de Abertura do Form
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum enTipoAberturaPenaCNH
        enLista = 1
        enPesquisa = 2
    End Enum

    Public Function CarregaForm(ByVal sFuncao As String, ByRef oPenaCnh As PenaCnhED, ByVal enTipoAbertura As enTipoAberturaPenaCNH) As Boolean
        Try
            msFuncao = sFuncao
            m_enTipoAbertura = enTipoAbertura
            Select Case msFuncao
                Case "I"
                    Me.Text = "Nova Pena CNH"
                    ucPenaCNH.ReadOnly = False
                    ' The form ends 30 pixels below the OK panel, the same lower bound used in
                    ' ucPenaCNH_TipoPenaChange.
                    Me.Height = prOk.Top + prOk.Height + 30
                    goGeral.ShowForm(Me, True)
                    Exit Select
            End Select
            ' The ByRef argument is only replaced after a successful save; otherwise the caller
            ' keeps its own object.
            If mbOK Then
                oPenaCnh = moPenaCnhED
            End If
            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Same insert flow as the first overload, but the saved record is not passed back.
    ''' </summary>
    Public Function CarregaForm(ByVal sFuncao As String, ByVal enTipoAbertura As enTipoAberturaPenaCNH) As Boolean
        Try
            msFuncao = sFuncao
            m_enTipoAbertura = enTipoAbertura
            Select Case msFuncao
                Case "I"
                    Me.Text = "Nova Pena CNH"
                    ucPenaCNH.ReadOnly = False
                    Me.Height = prOk.Top + prOk.Height + 30
                    goGeral.ShowForm(Me, True)
                    Exit Select
            End Select
            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Only mode "D" is handled; any other letter shows nothing and returns mbOK unchanged.
    ''' </summary>
    Public Function CarregaForm(ByVal sFuncao As String, ByVal iNroIntPenaCnh As Integer, ByVal enTipoAbertura As enTipoAberturaPenaCNH) As Boolean
        Try
            msFuncao = sFuncao
            m_enTipoAbertura = enTipoAbertura
            Select Case msFuncao
                Case "D"
                    Me.Text = "Detalhes da Pena CNH"
                    prOk.ReadOnly = True
                    ucPenaCNH.ReadOnly = True
                    ' A zero id is rejected before any query, so the control is never asked to
                    ' load it.
                    If iNroIntPenaCnh = 0 Then
                        goGeral.FunGen.Aviso("Código da Pena CNH inválido!")
                        Return False
                    End If
                    If Not PopulaTela(iNroIntPenaCnh) Then
                        Return False
                    End If
                    goGeral.ShowForm(Me, enTipoAbertura = enTipoAberturaPenaCNH.enPesquisa)
                    Me.WindowState = FormWindowState.Normal
            End Select

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        'Chamada requerida pelo designer
        InitializeComponent()
        'Incluir qualquer inicialização após InitializeComponent()
        Try

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Function PopulaTela(ByVal iNroInt As Integer) As Boolean
        Try
            Return ucPenaCNH.ConsultaPorPena(iNroInt)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' If validation fails, the handler returns without closing, so the user can correct the data.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim oGpn As GpnPenaCnhRNImplClient = Nothing
        Try
            If Not ucPenaCNH.Valida() Then
                Return
            End If

            moPenaCnhED = New PenaCnhED()
            oGpn = New GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))

            ' Session data is applied to the client before inclui is called.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpn)

            moPenaCnhED = ucPenaCNH.PopulaED(GetType(PenaCnhED), GetType(ExamePenaCnhED))
            With moPenaCnhED

                Select Case msFuncao
                    Case "I"
                        moPenaCnhED = oGpn.inclui(moPenaCnhED)
                        goGeral.FunGen.Aviso("Novo Registro Pena CNH cadastrado.")

                End Select

            End With
            mbOK = True
            Me.Close()
        Catch ex As Exception
            TrataErro(ex)
        Finally
            ' Runs on every path, including an exception before the client was created, when oGpn
            ' is still Nothing.
            ZALVORO.CGpnGen.FechaCliente(oGpn)
        End Try
    End Sub

    Private Sub ucPenaCNH_TipoPenaChange(sender As System.Object, e As System.EventArgs) Handles ucPenaCNH.TipoPenaChange
        Try
            ' For example, with prOk.Top 400 and Height 40 the floor is 470: a 300-pixel control
            ' gives a 470-pixel form, and a 520-pixel control gives 520.
            Dim boderPos As Integer = prOk.Top + prOk.Height + 30
            If ucPenaCNH.Height < boderPos Then
                Me.Height = boderPos
            Else
                Me.Height = ucPenaCNH.Height
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
