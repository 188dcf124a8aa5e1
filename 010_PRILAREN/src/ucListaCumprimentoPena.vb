' A user control that shows one driver's name, licence number and licence state, and lists that
' driver's sentence-compliance records fetched from a web service. Atualizar stores the driver in
' moCondutor, fills the text boxes, and then calls ListarCumprimento, which uses that stored
' driver's codIndiv as the query filter. The "btnDetalhes" menu item is enabled only while a row
' is selected, and clicking it opens a maximized details form for that record.
Imports JalsaRia.BaseColunaED
Imports JalsaRia
Imports ZALVORO.GpnCumprimentoCondutorWS
Imports ZALVORO.GpnCondutorWS

Public Class ucListaCumprimentoPena

#Region "[Declaração]"
    Private moCondutor As condutorGpnED
#End Region

#Region "[Construtor]"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        prListaCumprimento.ItemMenu("btnDetalhes").Visible = PossuiPerm("GPN", "CUMPRI-CONDUTOR", "L")

    End Sub
#End Region

#Region "[Propriedades]"
    Public Property BotoesFecharAjuda() As Boolean
        Get
            Return prListaCumprimento.BotoesFecharAjuda
        End Get
        Set(ByVal value As Boolean)
            prListaCumprimento.BotoesFecharAjuda = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Must be called before any listing, because ListarCumprimento reads moCondutor. Errors are
    ''' rethrown with the same message and the original as the inner exception.
    ''' </summary>
    Public Sub Atualizar(ByVal oCondutor As condutorGpnED)
        moCondutor = oCondutor

        Try
            prTxtNome.Text = oCondutor.nome
            prTxtCNH.Text = oCondutor.registro
            prUFCNH.Text = oCondutor.ufDominio
            ' Stays disabled until a SelectionChanged event finds a selected item.
            prListaCumprimento.ItemMenu("btnDetalhes").Enabled = False

            ListarCumprimento()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub ListarCumprimento()
        ' Starts as Nothing so the Finally block can still call FechaCliente if constructing the
        ' client throws.
        Dim oRN As ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImplClient = Nothing
        Try

            'Cria o objeto de negócio
            oRN = New ZALVORO.GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnCumprimentoCondutor"))

            'Configura os dados de sessão para a chamada do WebService
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oRN)

            Dim oLista As New ZALVORO.GpnCumprimentoCondutorWS.propriedadesLista

            Dim oFiltro As New ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED()
            oFiltro.codIndivKgid251 = moCondutor.codIndiv
            ' The Specified flag must be set, or the serializer leaves the optional numeric filter
            ' out of the request.
            oFiltro.codIndivKgid251Specified = True

            Dim oLista2() As ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED = oRN.lista(oFiltro, oLista)

            ' A null result and an empty array are handled the same way: the details item stays
            ' disabled and a notice is shown.
            If Not oLista2 Is Nothing Then
                If oLista2.Length > 0 Then
                    prListaCumprimento.AddElemento(oLista2, True)

                Else
                    prListaCumprimento.ItemMenu("btnDetalhes").Enabled = False
                    goGeral.FunGen.Aviso("Nenhum cumprimento para este condutor", Nothing)
                End If
            Else
                prListaCumprimento.ItemMenu("btnDetalhes").Enabled = False
                goGeral.FunGen.Aviso("Nenhum cumprimento para este condutor", Nothing)
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oRN)
        End Try
    End Sub

    Private Sub prListaCumprimento_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prListaCumprimento.SelectionChanged
        Try
            prListaCumprimento.ItemMenu("btnDetalhes").Enabled = Not (prListaCumprimento.ItemEDSelecionado Is Nothing)
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prListaCumprimento_MenuClick(ByRef texto As String) Handles prListaCumprimento.MenuClick
        Dim oFrm As frmDetalhesCumprimentoPena

        Try

            ' Only "btnDetalhes" is acted on, and any other menu text is ignored.
            Select Case texto
                Case "btnDetalhes"

                    ' If the selected item is not a cumprimentoCondutorED, DirectCast throws, and
                    ' TrataErro handles the exception.
                    oFrm = New frmDetalhesCumprimentoPena(DirectCast(prListaCumprimento.ItemEDSelecionado, cumprimentoCondutorED))
                    oFrm.WindowState = FormWindowState.Maximized
                    goGeral.ShowForm(oFrm, False)

            End Select
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
