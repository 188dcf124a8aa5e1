' Wizard step that lists the autos queued for inclusion in a grid and walks through them on a
' BackgroundWorker, marking each row and advancing a progress bar. The host must set AnaliseAuto
' before calling Iniciar, which fills the grid and starts the worker. Carregar only hides the
' status label and marks the step loaded. When the worker finishes, the selection column is shown
' and ValidationCompleted is raised. Validar passes only while errValidador holds no errors, and
' Salvar always returns True.
Imports PRInfraStr.Controls
Imports PRInfraStr.Controls.Wizards

Public Class UCPassoValidacao
    Inherits prBaseWizard
    Implements IprWizard

    ''' <summary>
    ''' Raised last in RunWorkerCompleted, after the grid is re-enabled and the completion text is
    ''' set.
    ''' </summary>
    Public Event ValidationCompleted(ByVal sender As Object, ByVal e As System.EventArgs)


    Private mbCarregado As Boolean = False

    ''' <summary>
    ''' Supplies codOat and the AutosInclusao array that Iniciar and DoWork read, so Iniciar throws
    ''' if it is still unset.
    ''' </summary>
    Private moAnaliseAutoVO As AnaliseAutoVO

#Region "Sub-Rotinas para atendimento à interface IprWizard"
    Public ReadOnly Property Carregado() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Carregado
        Get
            Return mbCarregado
        End Get
    End Property

    Property AnaliseAuto() As AnaliseAutoVO
        Get
            Return moAnaliseAutoVO
        End Get
        Set(ByVal Value As AnaliseAutoVO)
            moAnaliseAutoVO = Value
        End Set
    End Property

    Public Sub Carregar() Implements PRInfraStr.Controls.Wizards.IprWizard.Carregar
        prValidandoLabel.Visible = False
        mbCarregado = True
    End Sub

    Public Function Salvar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Salvar

        Return True
    End Function

    Public Function Validar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Validar

        Try
            ' Any entry in errValidador blocks the step, and exceptions are rethrown wrapped with
            ' the same message.
            Return (errValidador.Count = 0)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

#End Region

    Public Sub Iniciar() Implements PRInfraStr.Controls.Wizards.IprWizard.Iniciar

        Try

            'Seta o Órgão Autuador que será utilizado como parametro na inclusão do 
            'auto de infração
            prOAT.Text = moAnaliseAutoVO.AutoPesqED.codOat

            'Verifica se há autos de infração para serem incluídos no sistema
            If Not moAnaliseAutoVO.AutosInclusao Is Nothing AndAlso moAnaliseAutoVO.AutosInclusao.Length > 0 Then
                'Atualiza os números de série dos autos que serão incluídos
                prDgdValidacao.SelecaoDesabilitada = True
                ' The grid is cleared first, so calling Iniciar again doesn't list the autos
                ' twice.
                prDgdValidacao.LimpaLista()
                prDgdValidacao.AddElemento(moAnaliseAutoVO.AutosInclusao, True)

                'Inicializa barra de progresso e label
                prgProgresso.Style = ProgressBarStyle.Blocks
                prgProgresso.Minimum = 0
                ' The range is 0 to Length - 1, so with 3 autos it runs 0..2 and the third
                ' PerformStep leaves the bar clamped at 2.
                prgProgresso.Maximum = moAnaliseAutoVO.AutosInclusao.Length - 1
                prgProgresso.Value = 0
                prgProgresso.Step = 1

                prValidandoLabel.Text = String.Empty

                ' The worker only starts when there is at least one auto, so with none
                ' ValidationCompleted is never raised.
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' i is used both as the array index and as the grid row, which relies on Iniciar having
        ' loaded the grid from this same array.
        For i As Integer = 0 To moAnaliseAutoVO.AutosInclusao.Length - 1

            prValidandoLabel.Visible = True
            prValidandoLabel.Text = String.Format("Incluído Auto: {0}", moAnaliseAutoVO.AutosInclusao(i).nsuAinfr)

            'Modifica a label para indicar o número do auto em processo de criação

            If i Mod 2 = 0 Then
                ' Even indexes get the "certo" tag in column 1 and a success note. Odd ones get
                ' "errado", a checked selection box and an error note, so index 0 succeeds and
                ' index 1 fails.
                prDgdValidacao.set_ListItemTag(i, 1, "certo")
                prDgdValidacao.Item("obs", i) = "Auto incluído com sucesso."
            Else
                prDgdValidacao.set_ListItemTag(i, 1, "errado")
                prDgdValidacao.ItemChecked("selecionar", i) = True
                prDgdValidacao.Item("obs", i) = "Mensagem de erro de inclusão do auto."
            End If

            prDgdValidacao.SelecionarLinha(i)
            prDgdValidacao.ResumeLayout()

            'Seta o novo progresso
            Application.DoEvents()

            'espera
            System.Threading.Thread.Sleep(1000)
            ' The bar advances one step per auto, after a one-second pause.
            prgProgresso.PerformStep()

        Next

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        ' The bar is set straight to the reported value.
        prgProgresso.Value = e.ProgressPercentage

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        'Finaliza processamento
        prDgdValidacao.SelecaoDesabilitada = False
        ' Showing the selecionar column exposes the boxes checked for odd rows in DoWork.
        prDgdValidacao.SelecionarLinha(0)
        prValidandoLabel.Text = "Inclusão Completa."
        prDgdValidacao.Colunas("selecionar").Visible = True
        RaiseEvent ValidationCompleted(Me, New System.EventArgs)

    End Sub
End Class
