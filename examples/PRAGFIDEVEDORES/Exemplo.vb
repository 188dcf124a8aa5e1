''' <summary>
''' Example of 008_PRAGFIDEVEDORES. Its host, a financial main window, is not in this tree: this
''' window does the host's part and no more. Like the program's main window (006's mdiPRP) it is a
''' JalsaRia.frmMDIpadrao, which logs on through CSysCom and loads the registered modules through
''' the module host (ObveTra.CAutoModulos.Carregar2); it registers the debtors module before the
''' logon, as mdiPRP registers its own, and after it clicks each menu item of the module through the
''' module host (ClickMenu). The module's Geral shows the form each one returns, inside this window.
''' </summary>
Public Class Exemplo
    Inherits JalsaRia.frmMDIpadrao

    ''' <summary>
    ''' The menu items of the module (Geral.MenuClicado).
    ''' </summary>
    Private Shared ReadOnly masMenus() As String = {"mnuGfiDvdResumo", "mnuGfiDvdConsulta", "mnuGfiDvdMaioresDev"}

    Private ReadOnly moPRP As New PRP

    Public Overrides ReadOnly Property objPRP() As JalsaRia.CGeralPRP
        Get
            Return moPRP
        End Get
    End Property

    Protected Overrides Function EfetuaLogon() As Boolean
        goAutoMod.RegistraAM("PRAGFIDEVEDORES", "pragfidevedores.geral", "PRAGFIDEVEDORESExemplo")
        If Not MyBase.EfetuaLogon() Then Return False

        For Each sMenu As String In masMenus
            goAutoMod.ClickMenu(sMenu)
        Next
        Return True
    End Function

    Public Shared Sub Main()
        Application.Run(New Exemplo)
    End Sub

    ''' <summary>
    ''' The application this window stands for.
    ''' </summary>
    Private Class PRP
        Inherits JalsaRia.CGeralPRP

        Public Sub New()
            moApp = New JalsaRia.CAppVB6(GetType(PRP).Assembly)
        End Sub

        Public Overrides ReadOnly Property CodeName() As String
            Get
                Return "GFI"
            End Get
        End Property
        Public Overrides Function Title() As String
            Return "Devedores"
        End Function
        Public Overrides Sub ShowPreferencias()
        End Sub
        Public Overrides ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property UsarPRBarraStatus() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property GDDModuloID() As String
            Get
                Return "GFI"
            End Get
        End Property
        Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
            Get
                Return 1
            End Get
        End Property
        Public Overrides ReadOnly Property UsarMTM() As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides ReadOnly Property SistemaCALMETEC() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property IsOffline() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property AmbienteOffLine() As Byte
            Get
                Return 0
            End Get
        End Property
        Public Overrides ReadOnly Property ArquivoINI() As String
            Get
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property WindowPadraoMTM() As String
            Get
                Return "GFI"
            End Get
        End Property
        Public Overrides ReadOnly Property PathPRP() As String
            Get
                Return ""
            End Get
        End Property
    End Class
End Class
