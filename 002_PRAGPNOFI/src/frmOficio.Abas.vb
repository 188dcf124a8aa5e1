' Lays out the tabbed criteria area of frmOficio from the type chosen in PrTipoOficio and the
' current operation (moOperacao). AjustaLayoutAbas drives the flow: it drops the optional
' parameter and process tabs, has the LigaControles routines fill the option flags (opcoesGeral,
' opcoesParametros, opcoesProcesso), then lays out the general tab and re-adds only the tabs whose
' flags are not Nenhum. Each layout routine moves its own cursor point (ControleGeralPos,
' ControleParamPos, ControleProcePos), placing each visible control at the cursor and hiding the
' others. The remaining routines clear field values, set button visibility, and move focus to a
' tab and control after a warning.
Imports System.Drawing.Drawing2D

Imports JalsaRia

Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

#Region "MultiTabController"
    Private Sub LigaControlesTabProcesso()

        ' Resetting to Nenhum first means any type not listed below leaves the process tab out.
        ' The value is assigned, not combined, so each type selects one process option. For
        ' example, "OficioRedOutUf" gives BO, so only prNroBO is shown on that tab.
        opcoesProcesso = enumTabProcesso.Nenhum
        Select Case PrTipoOficio.Value
            Case "OficioCondDJDev", "OficioPSDDE", "OficioDetJudCon", _
                "OficioDetJudCau", "ODJCauCRec", "ODJCauCJuizo", "ODJCauSRec", _
                "ODJCauRecic", "ODJCauRevogada", "ODJConCRec", "ODJConCJuizo", _
                "ODJConCRDJuizo", "ODJConSRec", "ODJDENATRAN", "ODJProcEnc", _
                "ODJReciclagem", "ODJSusCRec", "ODJSusCJuizo", "ODJSusCRDJuizo", _
                "ODJSusRecic", "ODJSusSRec", "OficioCopiaAIT", "OfMedAdmBPrev", _
                "OfMedAdmDJud", "OfMedAdmDen", "ODJAdiplemento"
                opcoesProcesso = enumTabProcesso.CodigoProcesso
            Case "OficioRedOutUf"
                opcoesProcesso = enumTabProcesso.BO
            Case "OficioSolicit"
                opcoesProcesso = enumTabProcesso.JUCEMG
        End Select

    End Sub

    Private Sub LimpaCamposAbaGeral()
        Dim ctrl As Control

        'Remove Valores dos Controles
        For Each ctrl In tabGeral.Controls
            ' Only prTextBox controls sitting directly on the tab are cleared. Other control types
            ' keep their values, which is why the two combo boxes below are reset on their own.
            If TypeOf ctrl Is prTextBox Then ctrl.Text = String.Empty
        Next
        ' An index of -1 leaves the combo box with no selected item.
        prTipoOrgao.SelectedIndex = -1
        prDestVocativo.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Works like the general tab's clearing, but this tab has no combo boxes to reset.
    ''' </summary>
    Private Sub LimpaCamposAbaParametros()
        Dim ctrl As Control

        'Remove Valores dos Controles
        For Each ctrl In tabParametros.Controls
            If TypeOf ctrl Is prTextBox Then ctrl.Text = String.Empty
        Next

    End Sub

    Private Sub LimpaCamposAbaProcesso()
        Dim ctrl As Control

        'Remove Valores dos Controles
        For Each ctrl In tabProcesso.Controls
            If TypeOf ctrl Is prTextBox Then ctrl.Text = String.Empty
        Next

    End Sub


    ''' <summary>
    ''' The order of steps matters. The flags must be set by the LigaControles routines before any
    ''' AjustaControles routine reads them. AjustaLayoutControlesAbaGeral must also run before
    ''' AjustaControlesAbaGeral, because it sets txtCondutor.Width and the placement cursor advances
    ''' by that width.
    ''' </summary>
    Private Sub AjustaLayoutAbas()

        Try
            ' *** AbaCriterio ***
            tabCriterios.TabPages.RemoveByKey("tabParametros")
            tabCriterios.TabPages.RemoveByKey("tabProcesso")

            LigaControlesTabGeral()
            LigaControlesTabParametros()
            LigaControlesTabProcesso()

            AjustaLayoutControlesAbaGeral()
            AjustaControlesAbaGeral()

            If opcoesProcesso <> enumTabProcesso.Nenhum Then
                ' The ContainsKey guard keeps the page from being added twice. Add appends at the
                ' end, so when both tabs apply, the process tab ends up before the parameter tab.
                If Not tabCriterios.TabPages.ContainsKey("tabProcesso") Then tabCriterios.TabPages.Add(Me.tabProcesso)
                AjustaControlesAbaProcessos()
            End If
            If opcoesParametros <> enumTabParametros.Nenhum Then
                If Not tabCriterios.TabPages.ContainsKey("tabParametros") Then tabCriterios.TabPages.Add(Me.tabParametros)
                AjustaControlesAbaParametros()
            End If

        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub AjustaLayoutControlesAbaGeral()

        Try
            ' Only the label text changes here; which fields are visible is decided from the flags
            ' in AjustaControlesAbaGeral.
            If PrTipoOficio.Value = "ODJDadosCompl" Then
                PrRG.LabelText = "RG Cidadão:"
            Else
                PrRG.LabelText = "RG Condutor:"
            End If

            If PrTipoOficio.Value = "OficioPSDDE" Or PrTipoOficio.Value = "ODJCauRevogada" Then
                prDataSolicitada.LabelText = "Data Indulto:"
            Else
                If PrTipoOficio.Value = "ODJConCRDJuizo" Then
                    prDataSolicitada.LabelText = "Data Devolução:"
                ElseIf PrTipoOficio.Value = "ODJDENATRAN" Then
                    prDataSolicitada.LabelText = "Data Ofício:"
                Else
                    prDataSolicitada.LabelText = "Data Solicitada:"
                End If
            End If

            If PrTipoOficio.Value = "OficioCondNHab" _
            Or PrTipoOficio.Value = "ODJImpNHab" _
            Or PrTipoOficio.Value = "ODJAdiplNaoHab" _
            Or PrTipoOficio.Value = "ODJImpLiberado" _
            Or PrTipoOficio.Value = "ODJDadosCompl" Then
                txtCondutor.LabelText = "Cidadão:"
            Else
                txtCondutor.LabelText = "Condutor:"
            End If


            ' The driver field is resized only when it will be shown, either because the Condutor
            ' flag is set or because an existing record with a non-blank name is being edited. In
            ' edit mode the name is always read-only. Otherwise it is read-only when the
            ' search-button flag is set, except for "OficioBranco".
            If (opcoesGeral And enumTabGeral.Condutor) = enumTabGeral.Condutor _
            OrElse (moOperacao = enumOperacao.Editar _
               AndAlso moOficioED.nomeCondutor IsNot Nothing AndAlso moOficioED.nomeCondutor.Trim <> String.Empty) Then
                If moOperacao = enumOperacao.Editar Then
                    txtCondutor.ReadOnly = True
                Else
                    txtCondutor.ReadOnly = ((opcoesGeral And enumTabGeral.BotaoCondutor) = enumTabGeral.BotaoCondutor) _
                                            AndAlso PrTipoOficio.Value <> "OficioBranco"
                End If
                If (opcoesGeral And enumTabGeral.BotaoCondutor) = enumTabGeral.BotaoCondutor _
                   AndAlso moOperacao <> enumOperacao.Editar Then
                    ' Leaves room on the same row for btnPesqCondutor plus 19 pixels. For example,
                    ' with a 600-pixel tab and an 80-pixel button, the width becomes 501; without
                    ' the button it would be 585.
                    txtCondutor.Width = tabGeral.Width - (btnPesqCondutor.Width + 19)
                Else
                    txtCondutor.Width = tabGeral.Width - 15
                End If
            End If

        Catch objException As System.Exception
            ' Add code here to handle the exception if a recovery is possible.
            ' If the exception cannot be handled here, throw it to the next
            ' Level by calling Throw
            CFunGen.TrataErro(objException)

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' For Editar, Preview and Generate show and Prepare hides. For Novo with "OficioBranco" it is
    ''' the same. For any other case except "OficioBranco", only Prepare shows. An operation other
    ''' than Novo or Editar combined with "OficioBranco" shows none of the three.
    ''' </summary>
    Private Sub HabilitaBotoes()
        Try
            btnPreparaOficio.Visible = (moOperacao <> enumOperacao.Editar _
                                        AndAlso PrTipoOficio.Value <> "OficioBranco")
            btnPreview.Visible = (moOperacao = enumOperacao.Editar _
                                  OrElse (moOperacao = enumOperacao.Novo _
                                  AndAlso PrTipoOficio.Value = "OficioBranco"))
            btnGerarOficio.Visible = (moOperacao = enumOperacao.Editar _
                                    OrElse (moOperacao = enumOperacao.Novo _
                                    AndAlso PrTipoOficio.Value = "OficioBranco"))
            btnVisualizar.Visible = False
            btnEnviar.Visible = False
            btnEditar.Visible = False
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' All three tabs are cleared even when a tab is currently removed from tabCriterios, so stale
    ''' values do not reappear when it is re-added.
    ''' </summary>
    Private Sub Limpar()

        Try
            LimpaCamposAbaGeral()

            LimpaCamposAbaParametros()

            LimpaCamposAbaProcesso()

            prEditorRTF.Text = String.Empty

        Catch ex As System.Exception
            ' Add code here to handle the exception if a recovery is possible.
            ' If the exception cannot be handled here, throw it to the next
            ' Level by calling Throw
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#Region "Layout Automático - Itens TabGeral"
    ''' <summary>
    ''' Shows the general tab's fields that opcoesGeral asks for, row by row from the top, and
    ''' hides the others. The address is shown too when the organ is typed as free text (Outros).
    ''' </summary>
    Private Sub AjustaControlesAbaGeral()
        Dim bEndereco As Boolean

        Try
            ' When the organ type is Outros, the four address fields are shown whatever their own
            ' flags say.
            bEndereco = mbTipoOrgaoOutros
            ' The cursor restarts at the first column and row on every call, so repeated layouts
            ' do not drift.
            ControleGeralPos = New Point(XPrimeiraColuna, YPrimeiraLinha)

            ' The last argument decides the row. False keeps the next visible control on the same
            ' row; True ends the row after this control.
            AtivaControleAbaGeral(txtCondutor, OpcaoGeral(enumTabGeral.Condutor) _
                                  OrElse (moOperacao = enumOperacao.Editar AndAlso Trim(moOficioED.nomeCondutor) <> String.Empty), False)
            ' With both controls visible, the cursor moves from XPrimeiraColuna to XPrimeiraColuna
            ' + txtCondutor.Width + 5 for the button, and the row then breaks. In edit mode the
            ' button is hidden, but the row still breaks because the name field moved the cursor.
            AtivaControleAbaGeral(btnPesqCondutor, OpcaoGeral(enumTabGeral.BotaoCondutor) AndAlso moOperacao <> enumOperacao.Editar, True)
            AtivaControleAbaGeral(prTipoOrgao, OpcaoGeral(enumTabGeral.OficioPara), False)
            AtivaControleAbaGeral(prOrgaoOficial, OpcaoGeral(enumTabGeral.OrgaoOficial), True)
            ' The address fields form two rows: address with city, then state with postal code.
            AtivaControleAbaGeral(prEndereco, bEndereco OrElse OpcaoGeral(enumTabGeral.Endereco), False)
            AtivaControleAbaGeral(prMunicipio, bEndereco OrElse OpcaoGeral(enumTabGeral.Municipio), True)
            AtivaControleAbaGeral(prUf, bEndereco OrElse OpcaoGeral(enumTabGeral.UF), False)
            AtivaControleAbaGeral(prCep, bEndereco OrElse OpcaoGeral(enumTabGeral.CEP), True)
            ' These five fields share one row up to prCPFCondutor. Placement never checks the tab
            ' width; only the row flag starts a new row.
            AtivaControleAbaGeral(PrUFDestino, OpcaoGeral(enumTabGeral.UFDestino), False)
            AtivaControleAbaGeral(PrUFCondutor, OpcaoGeral(enumTabGeral.UFCondutor), False)
            AtivaControleAbaGeral(PrRG, OpcaoGeral(enumTabGeral.RGCondutor), False)
            AtivaControleAbaGeral(prUFIdentidade, OpcaoGeral(enumTabGeral.UFIdentidade), False)
            AtivaControleAbaGeral(prCPFCondutor, OpcaoGeral(enumTabGeral.CPFCondutor), True)
            AtivaControleAbaGeral(prAssunto, OpcaoGeral(enumTabGeral.Assunto), True)
            AtivaControleAbaGeral(prAssinatura, OpcaoGeral(enumTabGeral.Assinatura), True)
            AtivaControleAbaGeral(prInicialDR, OpcaoGeral(enumTabGeral.Iniciais), True)
            AtivaControleAbaGeral(prDestVocativo, OpcaoGeral(enumTabGeral.DestinatarioVocativo), True)
            AtivaControleAbaGeral(prDestinatario, OpcaoGeral(enumTabGeral.DestinatarioOficio), True)
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' True only when every bit of opcao is set in opcoesGeral. For a single flag, that is a simple
    ''' membership test.
    ''' </summary>
    Private Function OpcaoGeral(ByVal opcao As enumTabGeral) As Boolean
        Return (opcoesGeral And opcao) = opcao
    End Function

    ' objControle: Controle (Label/TextBox/PictureBox/etc.) que será ajustado.
    ' bVisible: Indica se o controle deve ficar visível no formulário.
    ' bQuebraLinha: Indica se, após tratar o controle, deve ocorrer quebra de linha.
    Private Sub AtivaControleAbaGeral(ByRef objControle As Object, ByVal bVisible As Boolean, ByVal bQuebraLinha As Boolean)
        objControle.visible = bVisible
        If bVisible Then
            objControle.location = ControleGeralPos
            ControleGeralPos = New Point(ControleGeralPos.X + objControle.Width + 5, ControleGeralPos.Y)
        End If
        ' A break happens only if something was placed on the current row. If every control in a
        ' row is hidden, X is still at the first column, Y does not advance, and no blank gap is
        ' left.
        If bQuebraLinha AndAlso ControleGeralPos.X <> XPrimeiraColuna Then _
            ControleGeralPos = New Point(XPrimeiraColuna, ControleGeralPos.Y + YIncremento)
    End Sub

#End Region

#Region "Layout Automático - Itens TabParametro"
    ''' <summary>
    ''' Shows the parameter tab's fields that opcoesParametros asks for, down the first column and
    ''' then the second, and hides the others.
    ''' </summary>
    Private Sub AjustaControlesAbaParametros()
        Try
            ' Parameter fields stack in a single column, one YIncremento apart, rather than side
            ' by side.
            ControleParamPos = New Point(XPrimeiraColuna, YPrimeiraLinha)

            AtivaControleAbaParametro(prOficioReq, OpcaoParametro(enumTabParametros.OficioRequerente))
            AtivaControleAbaParametro(prDataSolicitada, OpcaoParametro(enumTabParametros.DataSolicitada))
            AtivaControleAbaParametro(prSpd, OpcaoParametro(enumTabParametros.SPD))
            AtivaControleAbaParametro(prAutosProc, OpcaoParametro(enumTabParametros.AutosProcesso))
            AtivaControleAbaParametro(prNroTC, OpcaoParametro(enumTabParametros.NrTermoCircunstanciado))
            AtivaControleAbaParametro(prNroDI, OpcaoParametro(enumTabParametros.DI))
            AtivaControleAbaParametro(prSedex, OpcaoParametro(enumTabParametros.Sedex))
            AtivaControleAbaParametro(prPEC, OpcaoParametro(enumTabParametros.PEC))
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function OpcaoParametro(ByVal opcao As enumTabParametros) As Boolean
        Return (opcoesParametros And opcao) = opcao
    End Function


    ' objControle: Controle (Label/TextBox/PictureBox/etc.) que será ajustado.
    ' bVisible: Indica se o controle deve ficar visível no formulário.
    Private Sub AtivaControleAbaParametro(ByRef objControle As Object, ByVal bVisible As Boolean)
        objControle.visible = bVisible
        If bVisible Then
            objControle.location = ControleParamPos
            ' If the next Y would pass YMaximo, the cursor jumps to the top of the second column.
            ' For example, with a first row of 10, an increment of 40 and a maximum of 100, fields
            ' go at 10, 50 and 90, and the next one starts the second column at 10.
            Dim PosProx As New Point(ControleParamPos.X, ControleParamPos.Y + YIncremento)
            If PosProx.Y > YMaximo Then _
                PosProx = New Point(XSegundaColuna, YPrimeiraLinha)
            ControleParamPos = PosProx
        End If
    End Sub

#End Region

#Region "Layout Automático - Itens TabProcesso"
    ''' <summary>
    ''' Shows the process tab's fields that opcoesProcesso asks for and hides the others.
    ''' </summary>
    Private Sub AjustaControlesAbaProcessos()
        Try
            ControleProcePos = New Point(XPrimeiraColuna, YPrimeiraLinha)

            ' Uses the same bit test as OpcaoGeral, written inline, so a field appears only when
            ' its flag is set in opcoesProcesso.
            AtivaControleAbaProcesso(prNroProcesso, (opcoesProcesso And enumTabProcesso.CodigoProcesso) = enumTabProcesso.CodigoProcesso)
            AtivaControleAbaProcesso(prNroBO, (opcoesProcesso And enumTabProcesso.BO) = enumTabProcesso.BO)
            AtivaControleAbaProcesso(prSolicitacao, (opcoesProcesso And enumTabProcesso.Solicitacao) = enumTabProcesso.Solicitacao)
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ' objControle: Controle (Label/TextBox/PictureBox/etc.) que será ajustado.
    ' bVisible: Indica se o controle deve ficar visível no formulário.
    Private Sub AtivaControleAbaProcesso(ByRef objControle As Object, ByVal bVisible As Boolean)
        ' Uses the same column-filling rule as AtivaControleAbaParametro, but with the process
        ' tab's own cursor, so the two tabs do not affect each other.
        objControle.visible = bVisible
        If bVisible Then
            objControle.location = ControleProcePos
            Dim PosProx As New Point(ControleProcePos.X, ControleProcePos.Y + YIncremento)
            If PosProx.Y > YMaximo Then _
                PosProx = New Point(XSegundaColuna, YPrimeiraLinha)
            ControleProcePos = PosProx
        End If
    End Sub

#End Region

#Region "Codigo DO AXImagem"

    ''' <summary>
    ''' An empty msgErro skips the warning and only moves focus. Each tab is selected only if it is
    ''' still in tabCriterios, since AjustaLayoutAbas may have removed the parameter or process
    ''' page.
    ''' </summary>
    Private Sub MoveFocoControle(ByVal msgErro As String, ByVal enumAba As enumAbas, ByRef objCtrl As Object)
        Try
            If msgErro <> String.Empty Then Modulo.goGeral.FunGen.Aviso(msgErro, Nothing)
            Select Case enumAba
                Case enumAbas.Geral
                    If Me.tabCriterios.TabPages.IndexOfKey("tabGeral") >= 0 Then Me.tabCriterios.SelectedIndex = Me.tabCriterios.TabPages.IndexOfKey("tabGeral")
                Case enumAbas.Parametros
                    If Me.tabCriterios.TabPages.IndexOfKey("tabParametros") >= 0 Then Me.tabCriterios.SelectedIndex = Me.tabCriterios.TabPages.IndexOfKey("tabParametros")
                Case enumAbas.Processo
                    If Me.tabCriterios.TabPages.IndexOfKey("tabProcesso") >= 0 Then Me.tabCriterios.SelectedIndex = Me.tabCriterios.TabPages.IndexOfKey("tabProcesso")
            End Select
            ' OrElse stops before the late-bound enabled read when objCtrl is Nothing. A disabled
            ' control is left unfocused, but its tab is still selected.
            If (objCtrl Is Nothing) OrElse Not objCtrl.enabled Then Exit Sub
            objCtrl.focus()
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
