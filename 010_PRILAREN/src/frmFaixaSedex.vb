' Lets the user either create a Sedex range (an AR series plus initial and final numbers) or view
' an existing one read-only. CarregaForm sets insert mode "I", hides the details frame and shows
' the form. The OK handler validates the fields and sends them to the GpnFaixaSedex web service
' through inclui. On a non-Nothing result it stores that result, sets mbSalvou and closes, and
' CarregaForm returns the stored range only when mbSalvou is True. The constructor taking a
' faixaSedexED sets mode "D", fills the fields from it and makes the inputs and the OK/Cancel
' control read-only.
Imports ZALVORO.CGpnGen

Public Class frmFaixaSedex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mode flag: "I" for insert, "D" for details; the OK handler acts only when it is "I".
    ''' </summary>
    Private msFuncao As String
    Private mbSalvou As Boolean

    Private mFaixaSedexED As ZALVORO.GpnFaixaSedexWS.faixaSedexED

    Public Function CarregaForm() As ZALVORO.GpnFaixaSedexWS.faixaSedexED
        Try

            msFuncao = "I"
            Me.Text = "Incluir Faixa Sedex"
            ' Shrinks the window by the frame's height so the hidden details frame leaves no empty
            ' space.
            Me.Height = Me.Height - prFrameDetalhes.Height
            prFrameDetalhes.Visible = False

            goGeral.ShowForm(Me, True)

            ' mbSalvou is set only after a successful inclui in the OK handler, so a form closed
            ' any other way yields Nothing.
            If mbSalvou = True Then
                Return mFaixaSedexED
            Else
                Return Nothing
            End If

        Catch ex As Exception

            JalsaRia.CFunGen.TrataErro(ex)
            Return Nothing

        End Try
    End Function

    Public Sub New()
        MyBase.New()

        'O Windows Form Designer requer esta chamada.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal FaixaSedexED As ZALVORO.GpnFaixaSedexWS.faixaSedexED)
        MyBase.New()

        InitializeComponent()

        msFuncao = "D"
        Me.Text = "Detalhes Faixa Sedex"

        prSerieAR.ReadOnly = True
        prInicial.ReadOnly = True
        prFinal.ReadOnly = True

        CarregaDetalhes(FaixaSedexED)

        prOkCanc.ReadOnly = True

    End Sub

    Private Sub CarregaDetalhes(ByVal FaixaSedexED As ZALVORO.GpnFaixaSedexWS.faixaSedexED)
        Try

            prSerieAR.Text = FaixaSedexED.serieAR
            prInicial.Text = CStr(FaixaSedexED.nroInicialFaixa)
            prFinal.Text = CStr(FaixaSedexED.nroFinalFaixa)
            prProximo.Text = CStr(FaixaSedexED.nroProximoSedex)
            prEmpresa.Text = CStr(CInt(FaixaSedexED.nroEmpresa))
            prCliente.Text = FaixaSedexED.clienteResp
            prDivisao.Text = FaixaSedexED.divisaoResp
            prSituacao.Text = FaixaSedexED.descrSituacaoFaixa

        Catch ex As Exception

            JalsaRia.CFunGen.TrataErro(ex)

        End Try
    End Sub

    Private Sub prOkCanc_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOkCanc.OKClick
        Dim mFaixeSedexRN As ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImplClient
        Try

            If msFuncao = "I" Then

                If ValidaDados() = True Then

                    ' A new client is built on each click that passes validation and is closed in
                    ' the Finally block.
                    mFaixeSedexRN = New ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImplClient(GetBind(), GetEndpointAddress("GpnFaixaSedex"))
                    gSubSetaDadosSessao(mFaixeSedexRN)

                    ' The Specified flags must be True or the serializer omits the numeric fields;
                    ' CLng throws on non-numeric text, which is then handled by TrataErro.
                    mFaixaSedexED = mFaixeSedexRN.inclui(New ZALVORO.GpnFaixaSedexWS.faixaSedexED _
                                                         With {.serieAR = prSerieAR.Text, _
                                                               .nroInicialFaixaSpecified = True, _
                                                               .nroInicialFaixa = CLng(prInicial.Text), _
                                                               .nroFinalFaixaSpecified = True, _
                                                               .nroFinalFaixa = CLng(prFinal.Text)})

                    If Not mFaixaSedexED Is Nothing Then
                        goGeral.FunGen.Aviso("Faixa Sedex incluída com sucesso.")
                        mbSalvou = True
                        Me.Close()
                    End If

                End If

            End If

        Catch ex As Exception

            JalsaRia.CFunGen.TrataErro(ex)

        Finally

            ' Runs on every path, including when validation failed and the client variable is
            ' still Nothing.
            FechaCliente(mFaixeSedexRN)

        End Try
    End Sub


    ''' <summary>
    ''' Checks only that the three inputs are non-blank, passing the first blank field to Aviso;
    ''' numeric format and whether the initial number is below the final one are not checked here.
    ''' </summary>
    Private Function ValidaDados() As Boolean
        Try

            If prSerieAR.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Série do AR deve ser informada.", prSerieAR)
                Return False

            ElseIf prInicial.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Número Inicial da Faixa deve ser informado.", prInicial)
                Return False

            ElseIf prFinal.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Número Final da Faixa deve ser informado.", prFinal)
                Return False

            Else

                Return True

            End If

        Catch ex As Exception

            ' After an exception the function ends without a Return, so it yields False.
            JalsaRia.CFunGen.TrataErro(ex)

        End Try
    End Function

End Class
