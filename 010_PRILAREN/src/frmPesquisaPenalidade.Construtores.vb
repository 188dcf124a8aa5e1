Imports JalsaRia.General
Imports ZALVORO
Imports JalsaRia

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------
    '   CONSTRUTORES
    '----------------------------------------------------------------
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            CarregaForm()
        Catch ex As Exception
            ' Rethrows as a plain Exception with the same message and the original kept as
            ' InnerException, so the caller never receives the form.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
    Public Sub New(ByVal codIndiv As Long)

        ' Each overload passes False for its next argument, ending in the five-argument
        ' constructor.
        Me.New(codIndiv, False)

    End Sub

    Public Sub New(ByVal codIndiv As Long, ByVal bListaCondutor As Boolean)

        ' False is passed as the Long process code, which makes it 0.
        Me.New(codIndiv, bListaCondutor, False)

    End Sub

    Public Sub New(ByVal codIndiv As Long, ByVal bListaCondutor As Boolean, ByVal lCodProcessoPenalidade As Long)

        Me.New(codIndiv, bListaCondutor, lCodProcessoPenalidade, False)

    End Sub

    Public Sub New(ByVal codIndiv As Long, ByVal bListaCondutor As Boolean, ByVal lCodProcessoPenalidade As Long, ByVal bProtocoloGPD As Boolean)

        Me.New(codIndiv, bListaCondutor, lCodProcessoPenalidade, bProtocoloGPD, False)

    End Sub

    ''' <summary>
    ''' oCondutor must not be Nothing: reading codIndiv below throws, and the Catch rewraps the
    ''' error.
    ''' </summary>
    Public Sub New(ByVal oCondutor As GpnCondutorWS.condutorGpnED, ByVal lCodProcessoPenalidade As Long, ByVal bListaCondutor As Boolean, ByVal bForcaAbertura As Boolean, ByVal bProtocoloGPD As Boolean, ByVal bMostrarProcessosHAB As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' These fields are assigned before CarregaForm runs, so they are already set when the
            ' form loads and the automatic search starts.
            moCondutor = oCondutor

            ' Inicializa o código de indivíduo
            Me.txtCodutor.Tag = oCondutor.codIndiv
            ' The driver code is kept both in the text box Tag and in mlCodIndiv.
            mlCodIndiv = oCondutor.codIndiv

            ' Indica se veio da função tela de condutor (Criar Processo)
            mbListaCondutor = bListaCondutor

            ' Indica se vai buscar o processo pela data do protocolo
            mbProtocoloGPD = bProtocoloGPD

            ' Indica se veio da função Atendimento ao Motorista
            mbMostrarProcessosHab = bMostrarProcessosHAB

            ' Forca realizar a pesquisa automatica
            mbForcarAbertura = bForcaAbertura

            Me.CarregaForm()

            ' Realiza a pesquisa automatica
            Me.LocalizarCond(CInt(moCondutor.codIndiv))
            ' This runs only after the driver lookup on the line above. That lookup's CInt throws
            ' OverflowException for a driver code outside the Int32 range, so the proceeding
            ' search would be skipped.
            Me.PesquisaItemLista(lCodProcessoPenalidade)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
