' Shows, for one plate, the payment summary returned by a single EnviaTransacaoH90 call and copies
' selected formatted values into a CPagtos object exposed through Pagtos. MontaTela is the entry
' point: it puts the plate in the outgoing fields of a CTPAGRES, sends it, then reads reply fields
' from Cin by name, dividing amounts by 100 for display and adding a running grand total. After a
' successful call MontaTela returns True without sending again until UserClear resets the labels,
' the list and Pagtos and clears that flag. ProcessKeyPreview maps Enter and Escape to the objects
' stored in AcceptButton and CancelButton, and ObterImpressao passes the control to a
' caller-supplied print object.
Imports Microsoft.VisualBasic.Compatibility

Namespace VeiPagtos
Public Class ucVeiPagtos
    ''' <summary>
    ''' These have no declared type, so they are Object and PerformClick on them is late-bound; both
    ''' must be assigned through AcceptButton and CancelButton before Enter or Escape reaches
    ''' ProcessKeyPreview, which calls them unconditionally.
    ''' </summary>
    Dim moAcceptButton, moCancelButton
    Dim mbResize As Boolean
    ''' <summary>
    ''' Set True only after a successful send in MontaTela and reset by UserClear; while True,
    ''' MontaTela returns True without contacting the host.
    ''' </summary>
    Dim mbEnviouTrans As Boolean
    ''' <summary>
    ''' Holds the request and reply only during MontaTela; it is set to Nothing as soon as a
    ''' successful reply has been read.
    ''' </summary>
    Dim mcTrans As CTPAGRES
    Dim mcPagtos As CPagtos

    Private Property AcceptButton()
        Get
            AcceptButton = moAcceptButton
        End Get
        Set(ByVal value)
            moAcceptButton = value
        End Set
    End Property
    Private Property CancelButton()
        Get
            CancelButton = moCancelButton
        End Get
        Set(ByVal value)
            moCancelButton = value
        End Set
    End Property
    ''' <summary>
    ''' Message 258 is WM_CHAR, so codes 13 and 27 are the Enter and Escape characters; the message
    ''' still goes on to the base implementation, so the focused control sees the key as well.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As System.Windows.Forms.Message) As Boolean
        If m.Msg = 258 Then
            Select Case m.WParam.ToInt32
                Case 13 'CR
                    moAcceptButton.PerformClick()
                Case 27 'ESC
                    moCancelButton.PerformClick()
            End Select
        End If
        Return MyBase.ProcessKeyPreview(m)
    End Function
    ''' <summary>
    ''' Nothing until MontaTela succeeds, and Nothing again after UserClear.
    ''' </summary>
    Public ReadOnly Property Pagtos() As CPagtos
        Get
            Pagtos = mcPagtos
        End Get
    End Property
    Public Sub UserClear()
        Try
            mbResize = False
            ' Clearing this flag is what lets the next MontaTela call send a new transaction.
            mbEnviouTrans = False

            lblCategoria.Text = ""
            lblMsgAtuIPVA.Text = ""
            lblTotalAtuIPVA.Text = ""
            lblTotalAntIPVA.Text = ""
            lblExerAntSit(0).Text = ""
            lblExerAntSit(1).Text = ""
            lblExerAntSit(2).Text = ""
            lblExerAntSit(3).Text = ""
            lblExerAntSit(4).Text = ""
            lblExerAntSit(5).Text = ""
            lblMsgLicenc.Text = ""
            lblMsgLicencAtual.Text = ""
            lblTotalLicenc.Text = ""
            lblMsgSeg(0).Text = ""
            lblMsgSeg(1).Text = ""
            lblMsgSeg(2).Text = ""
            lblTotalSeg(0).Text = ""
            lblTotalSeg(1).Text = ""
            lblTotalSeg(2).Text = ""
            lblQtdInfra(0).Text = ""
            lblQtdInfra(1).Text = ""
            lblQtdInfra(2).Text = ""
            lblQtdInfra(4).Text = ""
            lblQtdInfra(5).Text = ""
            lblValInfra(0).Text = ""
            lblValInfra(1).Text = ""
            lblValInfra(2).Text = ""
            lblValInfra(4).Text = ""
            lblValInfra(5).Text = ""
            lblTotalInfra(1).Text = ""
            lblTotalGeral.Text = ""
            lblTotalDebitos.Text = ""
            lblMsgDebito.Text = ""
            lblDebDeposito.Visible = False
            lstTarifas.Items.Clear()

            mcPagtos = Nothing
        Catch ex As Exception
            ' Rethrows with the same message and keeps the caught exception as InnerException.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub UserControl_Initialize()
        UserClear()
    End Sub

    ''' <summary>
    ''' Returns False, leaving the screen and Pagtos as they were, when EnviaTransacaoH90 returns
    ''' False; returns True when it succeeds or when a reply was already shown.
    ''' </summary>
    Public Function MontaTela(ByVal pPlaca As String) As Boolean
        If mbEnviouTrans Then Return True

        Try
            Dim oFunG As ObveTra.CFunGen
            Dim flaErro As Boolean
            Dim vlrTotalDeposito, vlrTotalLicenc, vlrTotal, vlrTotalSeg As Decimal
            Dim i As Short
            oFunG = New ObveTra.CFunGen

            mcTrans = New CTPAGRES
            mcTrans.Cout.Item("PLACA").Valor = pPlaca
            vlrTotal = 0@

            If oFunG.pSysComInterno.EnviaTransacaoH90(mcTrans, True, False) Then
                mcPagtos = New CPagtos
                ' Reply slots 1 to 7 are read: slot 1 is the current-year IPVA, and slots 2 to 7
                ' fill lblExerAntSit(0) to lblExerAntSit(5) and add into vlrTotal.
                For i = 0 To 6
                    If i = 0 Then
                        lblExerAtuIPVA.Text = "Exercício " & mcTrans.Cin.Item("IPVA-ANO" & CStr(i + 1)).Valor
                        Me.mcPagtos.AnoIPVAAtual = mcTrans.Cin.Item("IPVA-ANO" & CStr(i + 1)).Valor

                        lblMsgAtuIPVA.Text = mcTrans.Cin.Item("IPVA-MSG" & CStr(i + 1)).Valor
                        mcPagtos.MsgAtuIPVA = mcTrans.Cin.Item("IPVA-MSG" & CStr(i + 1)).Valor

                        ' A FLAG-ERRO above zero replaces the displayed amount with text, but slot
                        ' 1's value is still added into the grand total further down.
                        If Val(mcTrans.Cin.Item("FLAG-ERRO").Valor) > 0 Then
                            lblTotalAtuIPVA.Text = "Valor não disponível"
                            Me.mcPagtos.TotalAtuIPVA = "Valor não disponível"
                        Else
                            lblTotalAtuIPVA.Text = VB6.Format(Val(mcTrans.Cin.Item("IPVA-VLR" & CStr(i + 1)).Valor) / 100, "#,###,##0.00")
                            Me.mcPagtos.TotalAtuIPVA = VB6.Format(Val(mcTrans.Cin.Item("IPVA-VLR" & CStr(i + 1)).Valor) / 100, "#,###,##0.00")
                        End If
                    Else
                        'Total de IPVA de Exercícios anteriores - SÓ PODE CONTER VLR SE CONTIVER O ANO
                        If Val(mcTrans.Cin.Item("IPVA-ANO" & CStr(i + 1)).Valor) > 0 Then
                            ' A slot counts only when its year is above zero, so a non-numeric or
                            ' blank year (Val gives 0) shows a single space and adds nothing; an
                            ' amount of "12345" adds 123.45.
                            lblExerAntSit(i - 1).Text = mcTrans.Cin.Item("IPVA-ANO" & CStr(i + 1)).Valor & " " & _
                                mcTrans.Cin.Item("IPVA-MSG" & CStr(i + 1)).Valor
                            vlrTotal = vlrTotal + (Val(mcTrans.Cin.Item("IPVA-VLR" & CStr(i + 1)).Valor) / 100)
                        Else
                            lblExerAntSit(i - 1).Text = " "
                        End If
                    End If
                Next
                ' The debit block is hidden only when the amount is zero and the type is empty; a
                ' non-zero amount or any type text shows it.
                If Val(mcTrans.Cin.Item("VL-DEBITO").Valor) / 100 = 0 And mcTrans.Cin.Item("TP-DEBITO").Valor = "" Then
                    lblDebDeposito.Visible = False
                    lblTotalDebitos.Visible = False
                    lblMsgDebito.Visible = False
                    vlrTotalDeposito = 0
                Else
                    lblDebDeposito.Visible = True
                    lblTotalDebitos.Visible = True
                    lblMsgDebito.Visible = True
                    vlrTotalDeposito = Val(mcTrans.Cin.Item("VL-DEBITO").Valor) / 100
                    lblTotalDebitos.Text = VB6.Format(Val(mcTrans.Cin.Item("VL-DEBITO").Valor) / 100, "#,###,##0.00")
                    lblMsgDebito.Text = mcTrans.Cin.Item("TP-DEBITO").Valor
                End If

                ' The grand total starts as current IPVA plus previous years plus debit; for
                ' example "50000", 123.45 and 0 give 623.45. Licensing, insurance, overdue
                ' infractions and tariffs are added below.
                vlrTotalLicenc = Val(mcTrans.Cin.Item("IPVA-VLR1").Valor) / 100 + vlrTotal + vlrTotalDeposito

                If Val(mcTrans.Cin.Item("FLAG-ERRO").Valor) > 0 Then
                    lblTotalAntIPVA.Text = "Valor não disponível"
                    mcPagtos.TotalAntIPVA = "Valor não disponível"
                Else
                    lblTotalAntIPVA.Text = VB6.Format(vlrTotal, "#,###,##0.00")
                    mcPagtos.TotalAntIPVA = VB6.Format(vlrTotal, "#,###,##0.00")
                End If

                'Licenciamento
                lblMsgLicenc.Text = mcTrans.Cin.Item("LIC-AREA").Valor
                lblExerLicencAtu.Text = "Exercício " & mcTrans.Cin.Item("LIC-EXE").Valor
                lblMsgLicencAtual.Text = mcTrans.Cin.Item("LIC-MSG").Valor
                ' LIC-VALOR uses a wider mask than the other amounts, so larger values keep their
                ' thousands separators.
                lblTotalLicenc.Text = VB6.Format(Val(mcTrans.Cin.Item("LIC-VALOR").Valor) / 100, "###,###,###,##0.00")
                mcPagtos.LicencValor = VB6.Format(Val(mcTrans.Cin.Item("LIC-VALOR").Valor) / 100, "###,###,###,##0.00")
                vlrTotalLicenc = vlrTotalLicenc + Val(mcTrans.Cin.Item("LIC-VALOR").Valor) / 100

                'Seguro
                lblCategoria.Text = mcTrans.Cin.Item("CAT-SEGURO").Valor
                vlrTotalSeg = 0
                ' Three insurance slots; a slot with a year above zero is shown and its value goes
                ' into both vlrTotalSeg and the grand total, otherwise its three labels are
                ' blanked.
                For i = 0 To 2
                    If Val(mcTrans.Cin.Item("SEG-EXE" & CStr(i + 1)).Valor) > 0 Then
                        lblExerSeg(i).Text = "Exercício " & mcTrans.Cin.Item("SEG-EXE" & CStr(i + 1)).Valor
                        lblMsgSeg(i).Text = mcTrans.Cin.Item("SEG-MSG" & CStr(i + 1)).Valor
                        lblTotalSeg(i).Text = VB6.Format(Val(mcTrans.Cin.Item("SEG-VAL" & CStr(i + 1)).Valor) / 100, "##,###,##0.00")
                        vlrTotalSeg = vlrTotalSeg + Val(mcTrans.Cin.Item("SEG-VAL" & CStr(i + 1)).Valor) / 100
                        vlrTotalLicenc = vlrTotalLicenc + Val(mcTrans.Cin.Item("SEG-VAL" & CStr(i + 1)).Valor) / 100
                    Else
                        lblExerSeg(i).Text = ""
                        lblMsgSeg(i).Text = ""
                        lblTotalSeg(i).Text = ""
                    End If
                Next
                ' SeguroValor receives the Decimal sum, unlike the other CPagtos values, which
                ' receive formatted text.
                mcPagtos.SeguroValor = vlrTotalSeg

                'Quantidades
                'A Vencer com Prazo para Interposição de Defesa Serie 1/2 (art.280)
                lblQtdInfra(0).Text = VB6.Format(Val(mcTrans.Cin.Item("QT-AGPRAZODEF").Valor), "#,##0")
                lblValInfra(0).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-AGPRAZODEF").Valor) / 100, "##,###,##0.00")
                'A Vencer com Prazo para Julgamento
                lblQtdInfra(5).Text = VB6.Format(Val(mcTrans.Cin.Item("QT-AGPRAZOJULG").Valor), "#,##0")
                lblValInfra(5).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-AGPRAZOJULG").Valor) / 100, "##,###,##0.00")
                'A Vencer
                lblQtdInfra(1).Text = VB6.Format(Val(mcTrans.Cin.Item("QT-AVENCER").Valor), "#,##0")
                lblValInfra(1).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-AVENCER").Valor) / 100, "##,###,##0.00")
                ' Only the A Vencer, Suspensas and Vencidas counts are copied into Pagtos; the
                ' other infraction rows are display only.
                mcPagtos.QtdAVenc = VB6.Format(Val(mcTrans.Cin.Item("QT-AVENCER").Valor), "#,##0")
                'Suspensas
                lblQtdInfra(2).Text = VB6.Format(Val(mcTrans.Cin.Item("QT-SUSPENSAS").Valor), "#,##0")
                lblValInfra(2).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-SUSPENSAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.QtdSusp = VB6.Format(Val(mcTrans.Cin.Item("QT-SUSPENSAS").Valor), "#,##0")
                'VENCIDAS E NÃO PAGAS
                lblQtdInfra(4).Text = VB6.Format(Val(mcTrans.Cin.Item("QT-VENCIDAS").Valor), "#,##0")
                lblValInfra(4).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.QtdVenc = VB6.Format(Val(mcTrans.Cin.Item("QT-VENCIDAS").Valor), "#,##0")
                lblTotalInfra(1).Text = VB6.Format(Val(mcTrans.Cin.Item("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.InfracaoValor = VB6.Format(Val(mcTrans.Cin.Item("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                ' Of all the infraction amounts, only VL-VENCIDAS is added into the grand total
                ' and into InfracaoValor.
                vlrTotalLicenc = vlrTotalLicenc + Val(mcTrans.Cin.Item("VL-VENCIDAS").Valor) / 100

                'Tarifas
                lstTarifas.Items.Clear()
                ' Here flaErro means that at least one tariff row was added; it controls whether
                ' lblTarifas is visible.
                flaErro = False
                ' Up to ten tariff slots, each used only when its year is above zero; each used
                ' slot adds a list row, a Pagtos entry and its value to the grand total.
                For i = 0 To 9
                    If Val(mcTrans.Cin.Item("TAR-EXE" & CStr(i + 1)).Valor) > 0 Then
                        lstTarifas.Items.Add(mcTrans.Cin.Item("TAR-EXE" & CStr(i + 1)).Valor & " - " & mcTrans.Cin.Item("TAR-DESC" & CStr(i + 1)).Valor)
                        Me.mcPagtos.AddTarifaComDescricao(mcTrans.Cin.Item("TAR-EXE" & CStr(i + 1)).Valor, mcTrans.Cin.Item("TAR-DESC" & CStr(i + 1)).Valor, VB6.Format(Val(mcTrans.Cin.Item("TAR-VAL" & CStr(i + 1)).Valor) / 100, "##,###,##0.00"))
                        ' An item added from a string has just one subitem, its own text, so the
                        ' Insert branches normally run and put the message in column 1 and the
                        ' value in column 2.
                        If lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems.Count > 1 Then
                            lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems(1).Text = mcTrans.Cin.Item("TAR-MSG" & CStr(i + 1)).Valor
                        Else
                            lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, mcTrans.Cin.Item("TAR-MSG" & CStr(i + 1)).Valor))
                        End If
                        If lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems.Count > 2 Then
                            lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems(2).Text = VB6.Format(Val(mcTrans.Cin.Item("TAR-VAL" & CStr(i + 1)).Valor) / 100, "##,###,##0.00")
                        Else
                            lstTarifas.Items(lstTarifas.Items.Count - 1).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, VB6.Format(Val(mcTrans.Cin.Item("TAR-VAL" & CStr(i + 1)).Valor) / 100, "##,###,##0.00")))
                        End If
                        vlrTotalLicenc = vlrTotalLicenc + Val(mcTrans.Cin.Item("TAR-VAL" & CStr(i + 1)).Valor) / 100
                        flaErro = True
                    End If
                Next
                lblTarifas.Visible = flaErro

                ' As with the IPVA totals, the sum is still computed but text replaces it on
                ' screen when FLAG-ERRO is above zero; the grand total is not copied into Pagtos.
                If Val(mcTrans.Cin.Item("FLAG-ERRO").Valor) > 0 Then
                    lblTotalGeral.Text = "Valor não disponível"
                Else
                    lblTotalGeral.Text = VB6.Format(vlrTotalLicenc, "##,###,##0.00")
                End If
                mcTrans = Nothing

                MontaTela = True
                ' The flag is set only on this path, so a failed send leaves MontaTela free to try
                ' again.
                mbEnviouTrans = True

                oFunG = Nothing

            End If

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function
    Private Sub UserControl_Terminate()
        mcTrans = Nothing
    End Sub
    ''' <summary>
    ''' WriteControls is called late-bound on whatever object the caller passes, placing this
    ''' control 20 units right of that object's left margin at its current vertical position; its
    ''' result is returned unchanged.
    ''' </summary>
    Public Function ObterImpressao(ByRef oObjImpressao As Object) As Boolean
        Try
            ObterImpressao = oObjImpressao.WriteControls(Me, Me, oObjImpressao.MargemEsquerda + 20, oObjImpressao.Ycorrente, True, "")
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function
    Public Function UsuarioAutorizado() As Boolean
        Dim oFunG As New ObveTra.CFunGen
        ' The result comes from the PossuiPerm2 check for "VIN" and "PAG-RES" with an empty third
        ' argument.
        UsuarioAutorizado = oFunG.pSysComInterno.PossuiPerm2("VIN", "PAG-RES", "")
    End Function
    ''' <summary>
    ''' No return type is declared, so the control itself is returned as Object.
    ''' </summary>
    Public Function ObterControles()
        ObterControles = Me
    End Function
End Class
End Namespace
