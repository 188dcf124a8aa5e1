''' <summary>
''' The program as it starts: the SOAP stand-in of the services (stubs/SoapServices) in this
''' process, ZALVORO's address of the session's environment pointed at it, then the main window
''' mdiPRP shown and logged on by its own timer. Every modal window that opens meanwhile is closed
''' and its texts kept in Dialogos.
''' </summary>
Public Class Programa
    Implements IDisposable

    Public ReadOnly Servidor As SoapServices.Servidor
    Public ReadOnly MDI As EVNOZO.mdiPRP
    Public Dialogos As String = ""
    Private ReadOnly moGuarda As New Timer With {.Interval = 200}

    Public Sub New()
        Servidor = SoapServices.Servidor.Inicia(0, {GetType(ZALVORO.CGpnGen).Assembly.Location})
        ' The session's environment (ComServers.settings.xml) is "Desenvolvimento".
        Dim oTipo As Type = GetType(ZALVORO.CGpnGen).Assembly.GetType("ZALVORO.My.MySettings")
        Dim oConfig As System.Configuration.SettingsBase = oTipo.GetProperty("Default").GetValue(Nothing, Nothing)
        oConfig("EnderecoServicosDesenvolvimento") = Servidor.EnderecoBase

        AddHandler moGuarda.Tick, Sub()
                                      For Each oJanela As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If oJanela.Modal Then
                                              Dialogos &= Textos(oJanela) & vbNewLine
                                              oJanela.Close()
                                          End If
                                      Next
                                  End Sub
        moGuarda.Start()

        MDI = New EVNOZO.mdiPRP
        MDI.Show()
        Espera(Function() MDI.Text.Contains("["))
    End Sub

    ''' <summary>
    ''' Pumps the window's messages until the condition holds or iSegundos pass.
    ''' </summary>
    Public Sub Espera(ByVal oCondicao As Func(Of Boolean), Optional ByVal iSegundos As Integer = 30)
        Dim tLimite As Date = Now.AddSeconds(iSegundos)
        Do While Not oCondicao() And Now < tLimite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The item of the main window's menu bar with this name, at any depth.
    ''' </summary>
    Public Function Item(ByVal sNome As String) As ToolStripMenuItem
        Return Procura(MDI.MainMenuStrip.Items, sNome)
    End Function

    Private Shared Function Procura(ByVal oItens As ToolStripItemCollection, ByVal sNome As String) As ToolStripMenuItem
        For Each oItem As ToolStripItem In oItens
            If TypeOf oItem Is ToolStripMenuItem Then
                If oItem.Name = sNome Then Return oItem
                Dim oAchado = Procura(CType(oItem, ToolStripMenuItem).DropDownItems, sNome)
                If oAchado IsNot Nothing Then Return oAchado
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicks the item and returns the texts of the modal windows that opened meanwhile.
    ''' </summary>
    Public Function Clica(ByVal sNome As String) As String
        Dialogos = ""
        Item(sNome).PerformClick()
        Espera(Function() False, 1)
        Return Dialogos
    End Function

    Private Shared Function Textos(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & Textos(oFilho)
        Next
        Return sTexto
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        moGuarda.Stop()
        MDI.Dispose()
        Servidor.Dispose()
    End Sub
End Class
