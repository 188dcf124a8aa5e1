''' <summary>
''' The host's part for the TEM module (011_FENROREL): log on through the session (the CSysCom
''' stand-in), create the module through the module host the main window uses (CAutoModulos), click
''' each TEM menu through it, and keep its screens open until they are closed.
''' </summary>
Module Exemplo

    Private ReadOnly Menus As String() = {"mnuTEMAutoAnalise", "mnuTEMEquipamentos", "mnuTEMTaloes",
                                          "mnuTEMTiposTalao", "mnuTEMTiposHistorico", "mnuTEMRelConflitoSessao"}

    Sub Main()
        Application.EnableVisualStyles()
        ' As the main window (JalsaRia's frmMDIpadrao) does: under Mono the web client hands its
        ' completions to the window thread's synchronization context, so that a call made from a
        ' window now and then waits for itself until it times out; the windows run without one.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Dim oSysCom As Object = CreateObject("ObveTra.CSysCom")
        If Not oSysCom.EfetuaLogon() Then
            MsgBox("Logon não efetuado.")
            Return
        End If

        Dim oAutoModulos As Object = oSysCom.pAutoModulos
        oAutoModulos.RegistraAM("FENROREL", "fenrorel.geral", "TEM")
        oAutoModulos.Carregar2(Nothing, Nothing, Nothing, Nothing, Nothing, CreateObject("EvraRia.CInterface"))
        If oAutoModulos.PegaAutoModulo("FENROREL") Is Nothing Then
            MsgBox("O módulo FENROREL não foi carregado.")
            Return
        End If

        For Each sMenu As String In Menus
            Try
                oAutoModulos.ClickMenu(sMenu)
            Catch ex As Exception
                MsgBox(sMenu & ": " & ex.Message)
            End Try
        Next

        Do While Application.OpenForms.Count > 0
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        oAutoModulos.Descarregar()
        oSysCom.EfetuaLogoff()
    End Sub

End Module
