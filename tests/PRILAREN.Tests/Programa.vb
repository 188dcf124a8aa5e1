' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb, called Programa here): PRILAREN,
''' as mdiPRP registers it; the SOAP stand-in with the records of Dados; ZALVORO's base address.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"PRILAREN"}
    Private Const Aplicacao As String = "EVNOZO"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GPN", "GPT", "GID"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0, Nothing, Dados.Arquivo())
    End Function

    ''' <summary>
    ''' Opens the screen sTela of the menu sMenu in the main window oMDI; the texts of the dialogs
    ''' closed on the way are added to sDialogos.
    ''' </summary>
    Friend Shared Function AbreTela(ByVal oMDI As MDI, ByVal sMenu As String, ByVal sTela As String, ByRef sDialogos As String) As Form
        sDialogos &= FechaDialogos(
            Sub()
                CType(oMDI.AutoModulos, Object).ClickMenu(sMenu)
                Application.DoEvents()
            End Sub)
        Return oMDI.MdiChildren.Single(Function(f) f.GetType.Name = sTela)
    End Function

    ''' <summary>
    ''' In the driver search oPesquisa, searches the driver by the document of type sTipo ("Cpf",
    ''' "Cnh") numbered sNumero.
    ''' </summary>
    Friend Shared Sub LocalizaCondutor(ByVal oPesquisa As Form, ByVal sTipo As String, ByVal sNumero As String)
        Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 1
        Dim oDocumento As Control = Controle(Of Control)(oPesquisa, "ucDocumento")
        Dim oTipo As prCombo = Primeiro(Of prCombo)(oDocumento)
        oTipo.SelectedIndex = oTipo.IndexOfText(sTipo)
        Primeiro(Of prTextBox)(oDocumento).Text = sNumero
        Clica(Controle(Of prLista)(oPesquisa, "PrLista1"), "btnLocalizar")
    End Sub

    ''' <summary>
    ''' Loads into the stand-in the records of Dados with the driver of case 1001, JOSE DA SILVA.
    ''' </summary>
    Friend Shared Sub CarregaCondutor()
        Servidor()
        SoapServices.Registros.Carrega(Dados.Com("Condutor",
            <servico nome="GpnCondutor">
                <condutorGpnED><codIndiv>5001</codIndiv><codProcessoPenalidade>1001</codProcessoPenalidade><cpf>11122233344</cpf><nome>JOSE DA SILVA</nome><registro>1234567890</registro></condutorGpnED>
            </servico>))
    End Sub

    ' As mdiPRP sets it: the lists keep their criteria, and the driver search its OK, shown after a
    ' search.
    Private Shared Sub Prepara(ByVal oMDI As MDI)
        oMDI.objInterface.NaoAutoOcultarPainelCriterios = True
    End Sub

    Private Shared Sub Aponta(ByVal sEndereco As String)
        Aponta(Configuracoes(GetType(ZALVORO.CGpnGen)), sEndereco)
    End Sub

    ''' <summary>
    ''' Points ZALVORO's base address at a closed port: every service call fails, as with the back
    ''' end down, until Servidor() points it back.
    ''' </summary>
    Friend Shared Sub Desliga()
        Aponta("http://127.0.0.1:9/")
    End Sub

End Class
