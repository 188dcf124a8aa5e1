' Lists the texts linked to one document type and lets the user view, edit, link, reorder and end
' the validity of those links. The constructor keeps a copy of the document type, sets menu
' permissions and selects the first display option, which raises the combo's change event and so
' runs Localizar for the first load. Menu clicks go through prListaTextos_MenuClick, which
' dispatches on the button name. Every action that talks to a service opens its own client, sets
' session data on it and closes it in a Finally block. Localizar reloads the grid after changes,
' and HabilitarBotoes then syncs the buttons with the selection.
Imports ZALVORO.GpnTextoTipoDocWS
Imports JalsaRia
Imports ZALVORO

Public Class frmListaTextosTipoDoc

    ''' <summary>
    ''' Copy of the document type this form works on. Its nroIntTipoDocumento keys the list query,
    ''' new links and edits.
    ''' </summary>
    Private moTipoDocumento As New GpnTipoDocumentoWS.tipoDocumentoED

    Public Sub New(ByVal oTipoDoc As GpnTipoDocumentoWS.tipoDocumentoED)
        MyBase.New()
        InitializeComponent()

        Try
            'guarda cópia do tipo de documento para referencia
            CFunGen.ClonarObjeto(moTipoDocumento, oTipoDoc)

            Me.Text = Me.Text & ": " & oTipoDoc.descricao.Trim

            Me.prListaTextos.SetTrataBD(Modulo.goTrataBD)

            Me.prListaTextos.ItemMenu("btnDetalhes").TemPermissao = (ObveTra.enumAmbiente.Desenvolvimento Or (Modulo.goGeral.PossuiPerm("GPN", "TEXTO", "C", Nothing) And Modulo.goGeral.MTM.TeltalixLogado))
            Me.prListaTextos.ItemMenu("btnEditar").TemPermissao = (ObveTra.enumAmbiente.Desenvolvimento Or ((Modulo.goGeral.PossuiPerm("GPN", "TEXTO", "I", Nothing) And Modulo.goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "AT", Nothing)) And Modulo.goGeral.MTM.TeltalixLogado))
            Me.prListaTextos.ItemMenu("btnAssociar").TemPermissao = (ObveTra.enumAmbiente.Desenvolvimento Or (Modulo.goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "AT", Nothing) And Modulo.goGeral.MTM.TeltalixLogado))

            ' Setting the index raises SelectedIndexChanged, which calls Localizar, so the grid is
            ' filled before the form is shown.
            Me.cmbExibir.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Enables the buttons that need a selected row, only when a row is selected (LinhaSelecionada
    ''' is -1 when none is). btnAssociar and btnOrdenar are left as they are because they do not
    ''' depend on a selection.
    ''' </summary>
    Private Sub HabilitarBotoes()
        Try

            If Me.prListaTextos.LinhaSelecionada > -1 Then
                Me.prListaTextos.ItemMenu("btnDetalhes").Enabled = True
                Me.prListaTextos.ItemMenu("btnEditar").Enabled = True
                Me.prListaTextos.ItemMenu("btnDesativar").Enabled = True
            Else
                Me.prListaTextos.ItemMenu("btnDetalhes").Enabled = False
                Me.prListaTextos.ItemMenu("btnEditar").Enabled = False
                Me.prListaTextos.ItemMenu("btnDesativar").Enabled = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prListaTextos_HabilitaItensMenuLista() Handles prListaTextos.HabilitaItensMenuLista
        Try
            HabilitarBotoes()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The texto argument carries the menu item's name, and the Select Case dispatches on that
    ''' name. After any action, the buttons are re-synced with the current selection.
    ''' </summary>
    Private Sub prListaTextos_MenuClick(ByRef texto As String) Handles prListaTextos.MenuClick
        Try

            Dim oTexto As New GpnTextoWS.textoED
            Dim frmTexto As New frmCadastroTexto

            Select Case texto
                Case "btnDetalhes"
                    If Not (Me.prListaTextos.ItemEDSelecionado Is Nothing) Then
                        Dim objTexto As New GpnTextoWS.textoED
                        ' The form gets a clone rather than the grid's own object.
                        Call CFunGen.ClonarObjeto(objTexto, Me.prListaTextos.ItemEDSelecionado.textoed)
                        frmTexto.CarregaForm(Geral.Permissoes.DETALHAR, objTexto)
                    End If

                Case "btnEditar"
                    If Not (Me.prListaTextos.ItemEDSelecionado Is Nothing) Then
                        Dim objTexto As New GpnTextoWS.textoED
                        Call CFunGen.ClonarObjeto(objTexto, Me.prListaTextos.ItemEDSelecionado.textoed)

                        ' The clone carries only the text, so the link's id is copied onto it. The
                        ' edit form also gets the document type number.
                        objTexto.nroIntTextoTipoDoc = Me.prListaTextos.ItemEDSelecionado.nroIntTextoTipoDoc
                        objTexto.nroIntTextoTipoDocSpecified = True
                        frmTexto.CarregaForm(Geral.Permissoes.EDITAR, objTexto, Me.moTipoDocumento.nroIntTipoDocumento)
                    End If

                    'Atualizar Lista
                    Me.Localizar()

                Case "btnAssociar"

                    ' With no selected row this stays 0. Otherwise the selection dialog is limited
                    ' to the selected text's type.
                    Dim CodTipoTexto As Integer = 0

                    If Not (Me.prListaTextos.ItemEDSelecionado Is Nothing) Then
                        CodTipoTexto = Me.prListaTextos.ItemEDSelecionado.textoed.codGddTipoTexto
                    End If

                    Dim frmSeleciona As New frmListaTexto

                    If frmSeleciona.SelecionarTexto(CodTipoTexto) = Windows.Forms.DialogResult.OK Then
                        Dim oTex As GpnTextoWS.textoED = frmSeleciona.TextoSelecionado

                        If Not (oTex Is Nothing) Then

                            ' The association service expects its own textoED type. The chosen
                            ' text is cloned into it and then tagged with this form's document
                            ' type.
                            Dim objTexto As New GpnTipoDocumentoWS.textoED
                            Dim gpnTipoDocRN As GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient

                            gpnTipoDocRN = New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
                            Try

                                Call CGpnGen.gSubSetaDadosSessao(gpnTipoDocRN)

                                CFunGen.ClonarObjeto(objTexto, oTex)
                                objTexto.nroIntTipoDoc = moTipoDocumento.nroIntTipoDocumento
                                objTexto.nroIntTipoDocSpecified = True

                                ' The list is reloaded only when the service returns a non-Nothing
                                ' result.
                                If Not gpnTipoDocRN.associarTexto(objTexto) Is Nothing Then
                                    Call Localizar()
                                End If

                            Finally
                                CGpnGen.FechaCliente(gpnTipoDocRN)
                            End Try

                        Else
                            Call goGeral.FunGen.Aviso("Nenhum texto foi selecionado para associação.", Nothing)
                        End If
                    End If

                Case "btnOrdenar"
                    Call OrdenaTextos()

                Case "btnDesativar"
                    Call Desativar()

            End Select
            HabilitarBotoes()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ends a link's validity rather than deleting it. It reads the current server copy of the
    ''' selected link, stamps dthFinalVigencia with the current time, saves it, then reads it again
    ''' so the grid row shows what the server stored.
    ''' </summary>
    Private Sub Desativar()
        Try
            Dim GpnTextoTipoDocRN As New GpnTextoTipoDocRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTextoTipoDoc"))
            Try
            Call CGpnGen.gSubSetaDadosSessao(GpnTextoTipoDocRN)

            Dim tgpobjTextoTipoDocED As textoTipoDocED = New textoTipoDocED
            tgpobjTextoTipoDocED.nroIntTextoTipoDocSpecified = True
            tgpobjTextoTipoDocED.nroIntTextoTipoDoc = DirectCast(Me.prListaTextos.ItemEDSelecionado, textoTipoDocED).nroIntTextoTipoDoc
            tgpobjTextoTipoDocED = GpnTextoTipoDocRN.consultaSimples(tgpobjTextoTipoDocED)
            tgpobjTextoTipoDocED.dthFinalVigenciaSpecified = True
            tgpobjTextoTipoDocED.dthFinalVigencia = Date.Now
            GpnTextoTipoDocRN.altera(tgpobjTextoTipoDocED)

            tgpobjTextoTipoDocED = GpnTextoTipoDocRN.consultaSimples(tgpobjTextoTipoDocED)

            ' Only the selected row is replaced in place, so the grid is not reloaded.
            Me.prListaTextos.AtualizaElemento(tgpobjTextoTipoDocED, Me.prListaTextos.LinhaSelecionada, True)
            Finally
                CGpnGen.FechaCliente(GpnTextoTipoDocRN)
            End Try

        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmbExibir_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbExibir.SelectedIndexChanged
        Try
            Call Me.Localizar()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Saves the order typed into the grid's "ordem" column, one altera call per row. If a call
    ''' fails, or a value does not fit in a Short (for example 40000), the loop stops. Rows already
    ''' saved keep their new order, and the error goes to TrataErro without the success notice.
    ''' </summary>
    Private Sub OrdenaTextos()
        Try
            Dim GpnTextoTipoDocRN As New GpnTextoTipoDocRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTextoTipoDoc"))
            Try
            Dim textoTipoDoc As New textoTipoDocED
            Call CGpnGen.gSubSetaDadosSessao(GpnTextoTipoDocRN)
            For i As Integer = 0 To Me.prListaTextos.ContaItens - 1
                textoTipoDoc = Me.prListaTextos.ItemED(i)
                textoTipoDoc.ordemTexto = CShort(Me.prListaTextos("ordem", i))
                textoTipoDoc.ordemTextoSpecified = True
                GpnTextoTipoDocRN.altera(textoTipoDoc)

            Next
            Call goGeral.FunGen.Aviso("Textos ordenados com sucesso.", Nothing)
            Finally
                CGpnGen.FechaCliente(GpnTextoTipoDocRN)
            End Try
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for this document type. The filter's vigente flag is True only when the
    ''' combo's first option is selected.
    ''' </summary>
    Private Sub Localizar()
        Try
            Me.prListaTextos.LimpaLista()

            Dim oTexto As New GpnTextoTipoDocWS.textoED
            oTexto.vigente = (Me.cmbExibir.SelectedIndex = 0)
            oTexto.vigenteSpecified = True

            Dim GpnTextoTipoDoc As New GpnTextoTipoDocWS.GpnTextoTipoDocRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTextoTipoDoc"))
            Try
            Call CGpnGen.gSubSetaDadosSessao(GpnTextoTipoDoc)

            Dim objPropriedades As New GpnTextoTipoDocWS.propriedadesLista
            Dim obj As New GpnTextoTipoDocWS.textoTipoDocED()

            obj.nroIntTipoDoc = Me.moTipoDocumento.nroIntTipoDocumento
            obj.nroIntTipoDocSpecified = True
            ' The text filter is nested inside the link object, so the service filters both by
            ' document type and by validity.
            obj.textoED = oTexto

            Dim Resultado() As GpnTextoTipoDocWS.textoTipoDocED = GpnTextoTipoDoc.lista(obj, objPropriedades)

            Dim Resultado2() As GpnTextoTipoDocWS.textoTipoDocED = {}

            ' When the combo's Value is 1, only links with no final validity date are kept. In VB,
            ' #12:00:00 AM# is the default Date value, which is what an unset dthFinalVigencia
            ' holds.
            If Me.cmbExibir.Value = 1 AndAlso Resultado IsNot Nothing Then
                For Each objText As GpnTextoTipoDocWS.textoTipoDocED In Resultado
                    If objText.dthFinalVigencia = #12:00:00 AM# Then

                        ' Resultado2 starts empty, so UBound is -1 and the first ReDim makes it
                        ' one element long. For example, 3 results with 2 lacking a final date
                        ' give a 2-element array.
                        ReDim Preserve Resultado2(UBound(Resultado2) + 1)

                        Resultado2(UBound(Resultado2)) = objText

                    End If
                Next
            Else
                Resultado2 = Resultado
            End If

            ' Both a Nothing result and an empty array lead to the same notice.
            If Not Resultado2 Is Nothing Then
                If Resultado2.Length > 0 Then
                    Me.prListaTextos.AddElemento(Resultado2, True)

                    Me.prListaTextos.AjustaColunas()
                Else
                    Call goGeral.FunGen.Aviso("Nenhum Texto associado ao Tipo de Documento.", Nothing)
                End If
            Else
                Call goGeral.FunGen.Aviso("Nenhum Texto associado ao Tipo de Documento.", Nothing)

            End If
            Finally
                CGpnGen.FechaCliente(GpnTextoTipoDoc)
            End Try
            ' Clearing the list drops the selection, so the buttons are re-synced after every
            ' reload.
            HabilitarBotoes()

        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
