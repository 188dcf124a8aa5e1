' Declares part of a Windows Forms form: its text-box, tab and group-box fields, two Object
' fields, web-service record fields, and several flags and counters, plus the constructor and
' Dispose. The constructor runs base construction before InitializeComponent. Dispose releases the
' components container only when disposing is True, and always ends with the base Form's Dispose.
Imports JalsaRia.prGeralNET
Imports JalsaRia.jalsaRia
Imports JalsaRia.prStringNET
Imports JalsaRia.prDataNET

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

#Region "Declaração de Objetos"

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, any Handles clause bound to these fields follows whichever control is later
    ''' assigned to them.
    ''' </summary>
    Friend WithEvents prParamDestino As JalsaRia.prTextBox
    Friend WithEvents prParamProcessoGPN As JalsaRia.prTextBox
    Friend WithEvents prParamBloqueado As JalsaRia.prTextBox
    Friend WithEvents prParamUltimaVia As JalsaRia.prTextBox
    Friend WithEvents prParamDanificada As JalsaRia.prTextBox
    Friend WithEvents prParamVencida As JalsaRia.prTextBox
    Friend WithEvents tabArquivamento As System.Windows.Forms.TabPage
    Friend WithEvents grpArquivamentoAtivo As System.Windows.Forms.GroupBox
    Friend WithEvents prOrgArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents dtDocArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents prPosseArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents prNumeroArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents prTipoArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents dthArquivaAtivo As JalsaRia.prTextBox
    Friend WithEvents prCnhDanificadaProt As JalsaRia.prTextBox

    ' Objetos que armazenará o controle de navegação entre as FUNCIONALIDADES e
    ' o objeto para geração de requisição.
    Private moGpdGen As Object
    ''' <summary>
    ''' Because it is typed as Object, members called through it are resolved at run time by late
    ''' binding.
    ''' </summary>
    Private moGpdReq As Object

    Dim miCodServ As Int32
    Dim mbOK As Boolean = False
    Dim mRecExecED As ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED
    Dim mRecExecArqquivadoED As ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED

    Dim mlNroReq As Long

    ''' <summary>
    ''' Starts at 1 rather than the Integer default of 0.
    ''' </summary>
    Dim miTipoRecolhe As Integer = 1

    Dim moProcesso As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED

    Dim mIndRecolhe As String

    Dim mbRecolheGPN As Boolean

    Dim mbCarregaProcessos As Boolean
    Dim mbCarregaArquivamento As Boolean

#End Region

#Region "Construtor e Destrutor"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            If disposing Then
                ' The container may be Nothing, so it is checked before Dispose is called on it.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
