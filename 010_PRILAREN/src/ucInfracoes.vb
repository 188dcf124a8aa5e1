' Builds a user control that, when constructed, asks the GpnControleInfracao web service for the
' infractions of one penalty process and fills the PrLista1 grid with one row per infraction. The
' row index i ties each cell and the stored entry object to the same row. The point totals are
' shown or hidden depending on mostraQuadroCrit. The details menu item is enabled only when rows
' were loaded. Clicking it passes the selected entry's codes to the PRASitInf module. The service
' client is closed in Finally, and errors go to TrataErro.
Imports JalsaRia
Imports JalsaRia.CFunGen
Imports ZALVORO

Public Class ucInfracoes

    Public Sub New(ByVal nroIntProcPen As Integer, ByVal mostraQuadroCrit As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim oW As GpnControleInfracaoWS.GpnControleInfracaoRNImplClient = Nothing
        Try
            ' Disabled first, so it stays off if the query fails or returns no list.
            Me.PrLista1.ItemMenu("btnDetalhes").Enabled = False

            oW = New GpnControleInfracaoWS.GpnControleInfracaoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnControleInfracao"))
            ' Session data is set on the client before any service call.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oW)

            Dim oIn As GpnControleInfracaoWS.controleInfracaoED = New GpnControleInfracaoWS.controleInfracaoED()
            Dim oAux As GpnControleInfracaoWS.processoPenalidadeInfracaoED = New GpnControleInfracaoWS.processoPenalidadeInfracaoED()

            oIn.codProcessoPenalidade = nroIntProcPen
            ' Without the Specified flag the serializer omits the code from the request.
            oIn.codProcessoPenalidadeSpecified = True

            oIn = oW.consultaPorCodProcessoPenalidade(oIn)
            If Not oIn Is Nothing Then
                ' When false, the criteria panel and all four point fields are hidden. Otherwise
                ' they show the totals from the response.
                If mostraQuadroCrit = False Then
                    Me.PrLista1.TemCriterios = False
                    Me.prPontosBaixado.Visible = False
                    Me.prPontosSuspenso.Visible = False
                    Me.prPontosTotal.Visible = False
                    Me.prPontosValidos.Visible = False
                Else
                    Me.prPontosTotal.Text = oIn.qtdPontosTotal
                    Me.prPontosValidos.Text = oIn.qtdPontosValidos
                    Me.prPontosSuspenso.Text = oIn.qtdPontosSuspensos
                    Me.prPontosBaixado.Text = oIn.qtdPontosBaixados
                End If
                Dim i As Integer = 0
                If Not oIn.penalidadeInfracaoLista Is Nothing Then
                    For Each oAux In oIn.penalidadeInfracaoLista
                        ' A zero date is skipped, leaving the row's "data" cell empty.
                        If Not oAux.samdInfrKsit521 = 0 Then
                            Me.PrLista1.AdicionaRegistro("data", i, CFunGen.ForData(oAux.samdInfrKsit521))
                        End If
                        Me.PrLista1.AdicionaRegistro("oat", i, oAux.codOatKsit521.ToString)
                        Me.PrLista1.AdicionaRegistro("nsuAinfr", i, oAux.nsuAinfrKsit521)
                        Me.PrLista1.AdicionaRegistro("infracao", i, oAux.codInfrKsit521.ToString)
                        ' Only codes above 1 get a cancellation reason, described through the
                        ' GPNMOTCANCINFRACAO domain.
                        If oAux.codGddMotCancInfr > 1 Then
                            Me.PrLista1.AdicionaRegistro("motCancInfracao", i, goTrataBD.DescrDominio("GPNMOTCANCINFRACAO", oAux.codGddMotCancInfr))
                        End If
                        Me.PrLista1.AdicionaRegistro("ultimaAlteracao", i, oAux.controlePropriedades.ctrDthAtu.ToShortDateString)
                        Me.PrLista1.AdicionaRegistro("operador", i, oAux.controlePropriedades.ctrOrgAtu & " / " & oAux.controlePropriedades.ctrUsuAtu)
                        ' The entry is kept with its row so MenuClick can read the codes back from
                        ' the selection.
                        Me.PrLista1.ItemED(i) = oAux
                        i += 1
                    Next
                    Me.PrLista1.ItemMenu("btnDetalhes").Enabled = (Me.PrLista1.DgvListaNroRegistros > 0)
                End If
            End If

        Catch ex As Exception
            Call TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oW)
        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            If texto.Equals("btnDetalhes") Then
                ' With no row selected, the click does nothing.
                If Not Me.PrLista1.ItemEDSelecionado Is Nothing Then
                    ' When the module is unavailable, a warning is shown instead of details.
                    If Not goGeral.PegaAutoModulo("PRASitInf") Is Nothing Then
                        goGeral.PegaAutoModulo("PRASitInf").CEspecifica.CreateCSitInf.CarregaAutoDetalhes(Me.PrLista1.ItemEDSelecionado.codOatKsit521, Me.PrLista1.ItemEDSelecionado.nsuAinfrKsit521, False)
                    Else
                        goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRASitInf", Nothing)
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
