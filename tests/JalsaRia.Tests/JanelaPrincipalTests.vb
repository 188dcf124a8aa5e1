''' <summary>
''' Tests that opening the main window builds its session, module manager, database handler, reports
''' and help, logs on, and closes when a new version is pending. The nested PRP supplies fixed
''' settings, and MDI wraps the standard window so that its objPRP returns that PRP and its
''' goAutoMod can be read. Each test shows the window inside JanelasTests.FechaDialogos, which
''' closes every modal dialog and returns its texts, so an empty result means none opened. Both
''' tests pump messages in a polling loop until a condition holds or twenty seconds pass.
''' </summary>
Public Class JanelaPrincipalTests

    ' The application's PRP, as EVNOZO's Geral gives it.
    Private Class PRP
        Inherits CGeralPRP

        Public Sub New()
            ' moApp is built from this test assembly, so application data is read from the test
            ' binaries.
            moApp = New CAppVB6(GetType(PRP).Assembly)
        End Sub

        Public Overrides ReadOnly Property CodeName() As String
            Get
                Return "GPN"
            End Get
        End Property
        Public Overrides Function Title() As String
            Return "Teste"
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
                Return "GPT"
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
                Return "GID"
            End Get
        End Property
        Public Overrides ReadOnly Property PathPRP() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    ' The application's main window, as EVNOZO's mdiPRP derives it.
    Private Class MDI
        Inherits frmMDIpadrao

        ''' <summary>
        ''' The field initializer creates the PRP once per window, so every objPRP call returns the
        ''' same instance that the window hands its components to.
        ''' </summary>
        Private moPRP As New PRP

        Public Overrides ReadOnly Property objPRP() As CGeralPRP
            Get
                Return moPRP
            End Get
        End Property

        Public ReadOnly Property AutoModulos() As Object
            Get
                ' goAutoMod is exposed so the test can check that the PRP received the same module
                ' manager the window built.
                Return goAutoMod
            End Get
        End Property
    End Class

    ' The window builds the session, the module manager, the interface and the reports, hands them
    ' to the PRP, and logs on from its timer. A dialog that opens on the way fails the test.
    <Fact>
    Public Sub AberturaCriaOsComponentesEFazOLogon()
        Dim oMDI As New MDI
        Try
            Dim sDialogos As String = JanelasTests.FechaDialogos(
                Sub()
                    oMDI.Show()
                    ' The deadline ends the loop if logon never completes, so a failure shows up
                    ' in the asserts instead of hanging the run.
                    Dim tLimite As Date = Now.AddSeconds(20)
                    ' The logon runs from the window's timer on this thread, so DoEvents must pump
                    ' messages; the test takes a "[" in the title as the sign that logon finished.
                    Do While Not oMDI.Text.Contains("[") And Now < tLimite
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    Loop
                End Sub)

            Assert.Equal("", sDialogos)
            ' The window must use the shared internal session from CFunGen rather than a separate
            ' one.
            Assert.Same(CFunGen.pSysComInterno, oMDI.objSysCOM)
            Assert.True(oMDI.objSysCOM.Logado)
            Assert.NotNull(oMDI.AutoModulos)
            Assert.Same(oMDI.AutoModulos, oMDI.objPRP.Automodulo)
            Assert.Same(oMDI, oMDI.objPRP.MDI)
            Assert.NotNull(oMDI.objTrataBD)
            Assert.NotNull(oMDI.objRelatorios)
            Assert.NotNull(oMDI.objAjuda)

            ' The dialogs that need the session open on it: Ajuda > Sobre, and the search of bodies.
            Using oSobre As New frmSobre(oMDI), oOrgao As New frmLocalizarOrgao
                sDialogos = JanelasTests.FechaDialogos(
                    Sub()
                        oSobre.Show()
                        oOrgao.Show()
                        Application.DoEvents()
                    End Sub)
                ' The caption is "Sobre " followed by the PRP's Title, "Teste".
                Assert.Equal("Sobre Teste", oSobre.Text)
                Assert.Equal("", sDialogos)
            End Using
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' With a new version to download, the logon starts the updater and the window closes, with no
    ' error shown.
    <Fact>
    Public Sub NovaVersaoFechaAJanelaSemErro()
        ' GVP.EXE is placed in the GVP module's folder, where the logon looks for the updater to
        ' start.
        Dim sGVP As String = New CFunGen.CPaths().CaminhoModulo("GVP") & "GVP.EXE"
        ' A shell script that exits at once, made executable with chmod, lets the updater start
        ' and end on a Unix-like system.
        IO.File.WriteAllText(sGVP, "#!/bin/sh" & vbLf)
        Process.Start("chmod", "+x " & sGVP).WaitForExit()
        Dim oSysCOM As Object = CFunGen.pSysComInterno
        ' BaixarVersao is set through late binding on the shared session, so the Finally block
        ' must clear it, or later tests would also see a pending version.
        oSysCOM.BaixarVersao = True
        Dim oMDI As New MDI
        Try
            Dim sDialogos As String = JanelasTests.FechaDialogos(
                Sub()
                    oMDI.Show()
                    Dim tLimite As Date = Now.AddSeconds(20)
                    ' The window disposes itself once the updater starts, so the loop waits for
                    ' IsDisposed instead of the title.
                    Do While Not oMDI.IsDisposed And Now < tLimite
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    Loop
                End Sub)

            Assert.True(oMDI.IsDisposed)
            Assert.Equal("", sDialogos)
        Finally
            oSysCOM.BaixarVersao = False
            IO.File.Delete(sGVP)
            oMDI.Dispose()
        End Try
    End Sub

End Class
