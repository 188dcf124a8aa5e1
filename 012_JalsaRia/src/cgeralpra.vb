''' <summary>
''' Base class for an automodule's general object. It keeps the references the host hands in through
''' Parametros (menu bar, reports, help, database, application) and through Logon (the MTM and SCA
''' objects), and builds helper objects from them only when first read. It also sends menu clicks to
''' forms supplied by the subclass. The expected order is Parametros, then assigning ObjInterface,
''' then Logon; Logoff drops the database objects and Encerra drops everything. Subclasses supply
''' menu handling, the GDD module identity, and the closing of their windows. Most members rethrow
''' failures as a new Exception that keeps the original message and inner exception.
''' </summary>
Public MustInherit Class CGeralPRA

#Region "Declaracoes de Variaveis"
    ''' <summary>
    ''' Automodule registry object assigned through cGlobal; PegaAutoModulo and HabilitarItem call
    ''' into it.
    ''' </summary>
    Private cAMGlobal As Object
    Private oActbar As Object ' actbar
    Private prSCA As Object
    Private AppPri As Object
    Private gsMunicCreden As String
    Private d1Rel As Object
    Private prAjuda As Object
    ''' <summary>
    ''' Set to False in New but not read anywhere in this class.
    ''' </summary>
    Private bItensAdicionados As Boolean
    Private mbDepurar As Boolean
    Private mbInstanciarFormsClickMenu As Boolean
    Private mbPossuiJanelaEnviaRecebe As Boolean
    ''' <summary>
    ''' Cleared at the start of every ClickMenu and after every ShowForm, so it only holds a value
    ''' while a single menu click is being handled.
    ''' </summary>
    Private moPRListPriForm As Object 'Form
    ''' <summary>
    ''' Default result ClickMenu returns when MenuClicado yields no form; subclasses set it through
    ''' RetornoClickMenu from inside MenuClicado.
    ''' </summary>
    Private mbRetClickMenu As Boolean
    ''' <summary>
    ''' Supplies the MDI form through its pMDI member. Parametros resets it, so it must be assigned
    ''' again after each Parametros call.
    ''' </summary>
    Private moObjInterface As Object
    Private moSysGen As Object
    Private moFisJur As Object ' CFisJur
    Private moEndereco As Object ' CEndereco
    Private moMDB As Object
    Private moVeiGen As Object ' CVeiGen
    ''' <summary>
    ''' Read by RetornaAutoModulosCarregados starting at index 1; nothing in this class fills it.
    ''' </summary>
    Private oAutoModulos() As Object

    ''' <summary>
    ''' Set by Logon. TrataBD and both H90 send methods depend on it, so they need Logon to have run
    ''' first.
    ''' </summary>
    Protected prMTM As Object ' CMTMFunc
    Protected App As CAppVB6 ' object
    ''' <summary>
    ''' Created lazily by TrataBD. Logoff clears it only when UsandoModuloGDDauxiliar is True, so
    ''' otherwise it survives a logoff and logon cycle.
    ''' </summary>
    Protected moTrataBD As Object ' CTrataBD
    Protected cEnd As Object ' CEndereco
#End Region

#Region "Métodos"
    Public MustOverride Function MenuClicado(ByVal sNomeMenu As String) As Object
    Public MustOverride Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
    Public MustOverride ReadOnly Property GDDModuloID() As String
    Public MustOverride ReadOnly Property GDDVersaoModulo() As Integer
    Public MustOverride ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
    Public MustOverride Sub FecharJanelasAtivas()

    ''' <summary>
    ''' Only the state flags are initialised here. Every object reference stays Nothing until
    ''' Parametros, Logon or the lazy properties fill it.
    ''' </summary>
    Public Sub New()
        Try
            'Init Vars
            bItensAdicionados = False
            mbDepurar = False
            mbInstanciarFormsClickMenu = False
            mbPossuiJanelaEnviaRecebe = False
        Catch exp As Exception
            Throw New Exception("Erro na inicialização da classe Geral de um automódulo!", exp)
        End Try
    End Sub

    Public Overridable Sub Encerra()
        ' With errors suppressed, every reference below is still released even if a subclass's
        ' FecharJanelasAtivas fails.
        On Error Resume Next

        FecharJanelasAtivas()

        'Release Vars
        prMTM = Nothing
        prSCA = Nothing
        oActbar = Nothing
        cAMGlobal = Nothing
        AppPri = Nothing
        d1Rel = Nothing
        prAjuda = Nothing
        moPRListPriForm = Nothing
        moObjInterface = Nothing
        moTrataBD = Nothing

        ' Clearing the cached CFunGen means the next FunGen read builds it again with a freshly
        ' computed warning title.
        moSysGen = Nothing
        moFisJur = Nothing
        moEndereco = Nothing
        moMDB = Nothing
        moVeiGen = Nothing
    End Sub

    Public Overloads ReadOnly Property FunGen() As CFunGen
        Get
            Dim exp As Exception

            Try
                ' The title is computed once, when the object is first created. If FunGen is read
                ' before Parametros has set AppPri, the title stays the assembly name until
                ' Encerra clears the cache.
                If moSysGen Is Nothing Then
                    moSysGen = New CFunGen

                    If AppPri Is Nothing Then
                        moSysGen.SetaTituloAvisos(System.Reflection.Assembly.GetExecutingAssembly().GetName.Name)
                    Else
                        ' IIf evaluates both branches. For example, AppPri.Title "Main" with an
                        ' empty FileDescription and App.Title "Mod" gives "Main - Mod".
                        moSysGen.SetaTituloAvisos(AppPri.Title & " - " & IIf(App.FileDescription() = "", App.Title, App.FileDescription))
                    End If
                End If

                Return CType(moSysGen, CFunGen)
            Catch exp
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Function CEndereco() As Object
        Try
            ' Unlike ObjEndereco, a new address object is created on every call; it overwrites
            ' cEnd instead of being reused.
            cEnd = TrataBD.CreateCEndereco

            Return cEnd
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    Public ReadOnly Property TrataBD() As Object
        Get
            Dim exp As Exception
            Try
                ' Before Logon, prMTM is Nothing and this returns Nothing without caching. The
                ' next read tries again, and the members built on TrataBD fail in the meantime.
                If moTrataBD Is Nothing Then
                    If Not prMTM Is Nothing Then
                        moTrataBD = prMTM.CreateGDD().CreateNewTrataBD()

                        ' Registers the subclass's GDD module ID and version with the new database
                        ' object before it is handed out.
                        moTrataBD.InicializaInfoModuloAuxiliar(Me.GDDModuloID, Me.GDDVersaoModulo)
                    End If
                End If

                Return moTrataBD
            Catch exp
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Public Property RetornoClickMenu() As Boolean
        Get
            Return mbRetClickMenu
        End Get
        Set(ByVal value As Boolean)
            mbRetClickMenu = value
        End Set
    End Property

    ReadOnly Property Ajuda() As Object
        Get
            Return prAjuda
        End Get
    End Property

    ReadOnly Property Relatorios() As Object
        Get
            Return d1Rel
        End Get
    End Property

    Property DescrMunicCreden() As String
        Get
            Return gsMunicCreden
        End Get
        Set(value As String)
            gsMunicCreden = value
        End Set
    End Property

    Sub ShowFormNoInstance(ByVal frmForm As Object)
        Try
            ' Passes modal False explicitly, so forms opened this way are never modal.
            ShowForm(frmForm, False)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Sub ShowForm(ByVal janela As Object, Optional ByVal modal As Boolean = False)
        ' Mostra e traz janela para a frente de qq iconografia de saida de aplicação
        '  exibida no desktop
        Try
            ' The shared CFunGen helper shows the window with the MDI form, so MDI must be
            ' reachable (ObjInterface set) before any form is shown.
            CFunGen.ShowForm(janela, modal, MDI)

            ' Se o form configurado para nao instanciar via PRCentral.Menu, entao 
            '  deve zerar a variavel para controle de instanciacao!
            moPRListPriForm = Nothing
            ' Resetting the flag after every show means a subclass that wants ClickMenu's ShowForm
            ' branch must set InstanciarFormsClickMenu again before each click.
            mbInstanciarFormsClickMenu = False
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Public Function EnviaTransacaoH90(ByVal oControle As Object, ByVal oClasse As Object, Optional ByVal bMsg As Boolean = True, Optional ByVal bMostraTela As Boolean = True, Optional ByVal bUseVELTADEX As Boolean = False) As Boolean
        Dim bRet As Boolean = False
        Dim exp As Exception
        Dim oClsTrans As CTransacaoCOM

        ' The triggering control is disabled while the transaction runs, which blocks a second
        ' click from sending it twice.
        If Not oControle Is Nothing Then
            Try
                oControle.Enabled = False
            Catch exp
                'Nao faz nada se nao tiver como desabilitar o controle do form!
            End Try
        End If

        Try
            ' The caller's transaction object is wrapped in CTransacaoCOM before MTM sends it.
            oClsTrans = New CTransacaoCOM(oClasse)

            bRet = prMTM.EnviaTransacaoH90(oClsTrans, bMsg, bUseVELTADEX)
        Catch exp
            Throw New Exception(exp.Message, exp)
        Finally
            ' Runs in Finally, so the control is enabled again even when the send throws; failures
            ' to toggle Enabled are ignored.
            If Not oControle Is Nothing Then
                Try
                    oControle.Enabled = True
                Catch exp2 As Exception
                    'Nao faz nada se nao tiver como desabilitar o controle do form!
                End Try
            End If
        End Try

        Return bRet
    End Function

    Public Function EnviaRajadaH90(ByVal oControle As Object, ByVal oClasse As Object, ByRef sResposta() As String, Optional ByVal bMsg As Boolean = True) As Boolean
        Dim bRet As Boolean = False
        Dim exp As Exception
        Dim oClsTrans As CTransacaoCOM

        If Not oControle Is Nothing Then
            Try
                oControle.Enabled = False
            Catch exp
                'Nao faz nada se nao tiver como desabilitar o controle do form!
            End Try
        End If

        Try
            oClsTrans = New CTransacaoCOM(oClasse)

            ' Makes sure MTM always receives an allocated array. sResposta is ByRef, so whatever
            ' MTM puts into it reaches the caller.
            If sResposta Is Nothing Then
                ReDim sResposta(0)
            End If

            ' The returned value is whatever MTM reports; exceptions are wrapped and rethrown
            ' after the Finally block enables the control again.
            bRet = prMTM.EnviaRajadaH90(oClsTrans, sResposta, bMsg)
        Catch exp
            Throw New Exception(exp.Message, exp)
        Finally
            If Not oControle Is Nothing Then
                Try
                    oControle.Enabled = True
                Catch exp2 As Exception
                    'Nao faz nada se nao tiver como desabilitar o controle do form!
                End Try
            End If
        End Try

        Return bRet
    End Function

    Function ImprimirRelatorio(ByRef Relatorio As Object, ByRef sFormulas() As String, Optional ByVal bRodape As Boolean = True, Optional ByVal iOrientacao As Byte = 0, Optional ByVal bImprimirLabels As Boolean = False, Optional ByRef fForm As Object = Nothing, Optional ByVal sSelectionFormula As String = "", Optional ByRef oPreviewIn As Object = Nothing, Optional ByRef oRecordSet As Object = Nothing) As String
        Dim sRet As String = ""
        Dim sNomeRPT As String
        Dim exp As Exception

        Try
            If d1Rel Is Nothing Then
                ' Raises error 1033 when no report object was supplied through Parametros.
                Err.Raise(1033, App.EXEName() & ".Geral.ImprimirRelatorio", "Objeto de Relatorios nao Definido")
            End If

            ' The recordset is attached only for this print and detached afterwards, so it does
            ' not carry over into a later report.
            d1Rel.CurrentRecordSet = oRecordSet

            'Passa o path do banco de dados para possibilitar que os relatorios sejam impressos com os banco de dados em francamento (nao trabalhando com ODBC)
            If Not MDB Is Nothing Then
                ' Reading MDB may open the database lazily through TrataBD if Parametros supplied
                ' none.
                d1Rel.PathMDB = MDB.Name
            End If

            ' Only a report given by name is printed. For any other type the method prints nothing
            ' and returns an empty string.
            If UCase(TypeName(Relatorio)) = "STRING" Then
                sNomeRPT = Relatorio
                sRet = Imprimir(sNomeRPT, sFormulas, bRodape, iOrientacao, bImprimirLabels, fForm, sSelectionFormula, oPreviewIn)
            End If

            d1Rel.CurrentRecordSet = Nothing
        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try

        Return sRet
    End Function

    Function Imprimir(ByVal sNomeRPT As String, ByVal sFormulas() As String, Optional ByVal bRodape As Boolean = True, Optional ByVal iOrientacao As Byte = 0, Optional ByVal bImprimirLabels As Boolean = False, Optional ByVal fForm As Object = Nothing, Optional ByVal sSelectionFormula As String = "", Optional ByVal oPreviewIn As Object = Nothing) As String
        Dim exp As Exception
        Dim sRet As String

        Try
            ' The MDI form is cast to frmMDIpadrao. Printing needs that form's report-handling
            ' object, so a missing handler becomes an explicit exception here rather than a null
            ' call below.
            If CType(MDI(), frmMDIpadrao).objTrataRptCrystalVbNet() Is Nothing Then
                Throw New Exception("Objeto para tratamento de RPTs do Crystal.NET não criado na aplicação.")
            End If

            sRet = CType(MDI(), frmMDIpadrao).objTrataRptCrystalVbNet().Imprimir(sNomeRPT, sFormulas, bRodape, iOrientacao, bImprimirLabels, fForm, sSelectionFormula, oPreviewIn)
        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try
        Return sRet
    End Function

    Function VerificaFormulas(ByVal objRPT As Object, ByRef sInex() As String, ByVal sFormulas() As String) As Boolean
        Dim exp As Exception
        Dim bRet As Boolean

        Try
            If CType(MDI(), frmMDIpadrao).objTrataRptCrystalVbNet() Is Nothing Then
                Throw New Exception("Objeto para tratamento de RPTs do Crystal.NET não criado na aplicação.")
            End If

            ' sInex is passed ByRef, so the report handler can return data to the caller through
            ' it.
            bRet = CType(MDI(), frmMDIpadrao).objTrataRptCrystalVbNet().VerificaFormulas(objRPT, sInex, sFormulas)

        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try

        Return bRet
    End Function

    ReadOnly Property ObjFisJur() As Object 'CFisJur
        Get
            Try
                If moFisJur Is Nothing Then
                    ' Cached after the first read; Logoff clears it, so the next read after a new
                    ' logon creates it again from TrataBD.
                    moFisJur = TrataBD.CreateCFisJur()
                End If

                Return moFisJur
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    ReadOnly Property ObjEndereco() As Object ' CEndereco
        Get
            Try
                If moEndereco Is Nothing Then
                    moEndereco = TrataBD.CreateCEndereco
                End If

                Return moEndereco
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Function PossuiPerm(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String, Optional ByVal botao As Object = Nothing) As Boolean
        Dim bRet As Boolean
        Dim exp As Exception

        Try
            ' Permission is decided by the SCA object from Logon for the given window, transaction
            ' and function.
            bRet = prSCA.PossuiPerm2(sWindow, sTransacao, sFuncao)

            If Not (botao Is Nothing) Then
                ' When a button is passed, it is shown only if the permission was granted, so a
                ' single call both checks and hides.
                botao.visible = bRet
            End If

        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try

        Return bRet
    End Function

    Sub TrataAjuda(ByVal sTituloJanela As String)
        Dim exp As Exception

        Try
            ' Does nothing when Parametros supplied no help object.
            If Not prAjuda Is Nothing Then
                prAjuda.TrataAjuda(sTituloJanela)
            End If
        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    ReadOnly Property objVeiGen() As Object ' CVeiGen
        Get
            Try
                If moVeiGen Is Nothing Then
                    moVeiGen = TrataBD.CreateCVeiGen
                End If

                Return moVeiGen
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    ReadOnly Property MTM() As Object
        Get
            Return prMTM
        End Get
    End Property

    ReadOnly Property SCA() As Object
        Get
            Return prSCA
        End Get
    End Property

    ReadOnly Property MDI() As Object
        Get
            Try
                ' Fails with a message naming the module's exe (from Modulo) when ObjInterface was
                ' never assigned or was reset by Parametros.
                If ObjInterface() Is Nothing Then
                    Throw New Exception("Classe Geral do Automodulo " & Modulo.exename & " não inicializada corretamente. Objeto CInterface não carregado!")
                End If

                Return ObjInterface.pMDI
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    ReadOnly Property AppEXE() As Object
        Get
            Try
                Return AppPri
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Function PegaAutoModulo(ByVal sNomeAutomodulo As String) As Object
        Dim oModGen As Object
        Dim exp As Exception

        Try
            ' Requires cGlobal to have been assigned; the lookup is entirely delegated to the
            ' registry object.
            oModGen = cAMGlobal.PegaAutoModulo(sNomeAutomodulo)

            PegaAutoModulo = oModGen
        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    Function TestaRajadaParcial(ByRef oClsTrans As Object) As Boolean
        Dim exp As Exception

        Try
            ' True only when the HDR-FIM-RAJADA field of the transaction holds the value 5.
            TestaRajadaParcial = (oClsTrans.Cin("HDR-FIM-RAJADA").Valor = 5)
        Catch exp
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    ' Adicionado (09.12.99) para organizar do ponto de vista do codigo
    Public ReadOnly Property GeralPRP() As Object
        Get
            Try
                ' Reached through MDI, so it needs ObjInterface to be set, just as MDI does.
                Return MDI.objPRP
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Public ReadOnly Property EspecificaPRP() As Object
        Get
            Try
                Return GeralPRP.CEspecifica()
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Public ReadOnly Property MDB() As Object
        Get
            Dim exp As Exception
            Try
                If moMDB Is Nothing Then
                    ' Opens the database through TrataBD with the argument 99 only when Parametros
                    ' did not supply one. The result is cached until Logoff or Encerra.
                    moMDB = TrataBD.AbrePRBanco(99)
                End If

                Return moMDB
            Catch exp
                Throw New Exception(exp.Message, exp)
            End Try
        End Get
    End Property

    Public Property Depurar() As Boolean
        Get
            Return mbDepurar
        End Get
        Set(ByVal value As Boolean)
            mbDepurar = value
        End Set
    End Property

    Public Property InstanciarFormsClickMenu() As Boolean
        Get
            Return mbInstanciarFormsClickMenu
        End Get
        Set(ByVal value As Boolean)
            mbInstanciarFormsClickMenu = value
        End Set
    End Property

    Public Property PossuiJanelaEnviaRecebe() As Boolean
        Get
            Return mbPossuiJanelaEnviaRecebe
        End Get
        Set(ByVal value As Boolean)
            mbPossuiJanelaEnviaRecebe = value
        End Set
    End Property

    Public ReadOnly Property ActBar() As Object
        Get
            Return oActbar
        End Get
    End Property

    ''' <summary>
    ''' Overridable so subclasses can expose a different module object; MDI uses it for the exe name
    ''' in its error message.
    ''' </summary>
    Public Overridable ReadOnly Property Modulo() As Object
        Get
            Return App
        End Get
    End Property

    Sub Parametros(ByVal FormMDI As Object, ByVal MenuDestino As Object, ByVal Relatorios As Object, ByVal Ajuda As Object, ByVal MDB As Object, ByVal oAppEXE As Object)
        Try
            ' The interface reference is dropped, so the host must assign ObjInterface after this
            ' call before MDI, ShowForm or printing can work.
            moObjInterface = Nothing

            AppPri = oAppEXE
            oActbar = MenuDestino
            ' Resets the send/receive window flag for each new set of parameters.
            mbPossuiJanelaEnviaRecebe = False
            d1Rel = Relatorios
            prAjuda = Ajuda
            moMDB = MDB
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Overridable Sub Logon(ByVal objMTM As Object, ByVal objSCA As Object, ByVal sMunicCreden As String)

        Try
            ' Logon only stores references. TrataBD and the other database helpers are built
            ' later, on first use.
            prMTM = objMTM
            prSCA = objSCA
            Me.gsMunicCreden = sMunicCreden

        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Sub Logoff()
        Try

            'Libera Classes de bancos de dados
            moMDB = Nothing
            moFisJur = Nothing
            moEndereco = Nothing
            moVeiGen = Nothing

            ' Colocado aqui para fechar todo e qq formulário aberto como EnviaRecebeH90
            FecharJanelasAtivas()

            ' Quando usa o Módulo GDD auxiliar e faz logoff do No, libera sempre o Objeto TrataBD
            ' caso seja usado um Nó ao qual não tem o auxiliar os procedimentos correrão normalmente
            ' pois o automódulo cadastra o seu módulo auxiliar ao respectivo Nó.
            If UsandoModuloGDDauxiliar Then
                ' With the auxiliary GDD module the database object is bound to the logged-off
                ' node, so it is rebuilt on the next TrataBD read.
                moTrataBD = Nothing
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    '------------------------------------------------------------------------------
    ' Objetivo: Trata a ação quando o usuario clica em um dos itens do menu ou da
    '           barra ou coloca o cursor sobre algum deles
    '------------------------------------------------------------------------------
    Function ClickMenu(ByVal sTool As String) As Boolean
        Dim objForm As Object
        Dim exp As Exception

        Try
            ' Both per-click values are reset before MenuClicado, so a stale form or result from
            ' an earlier click cannot leak into this one.
            moPRListPriForm = Nothing
            mbRetClickMenu = False
            objForm = MenuClicado(sTool)
            If objForm Is Nothing Then
                ' No form means the subclass handled the item itself; the result is whatever it
                ' set through RetornoClickMenu, and False if it set nothing.
                Return mbRetClickMenu
            Else
                ' Both branches end in ShowForm, which clears the flag again afterwards.
                If InstanciarFormsClickMenu Then
                    ShowForm(objForm)
                Else
                    Me.ShowFormNoInstance(objForm)
                End If
            End If

            ' Showing a form always counts as the click being handled.
            Return True
        Catch exp
            ' The menu item name is added to the message so a failure can be traced to the item
            ' that was clicked.
            Throw New Exception("Erro ao procurar o item de menu '" & sTool & "' no automódulo!" & vbNewLine & "Erro: " & exp.Message, exp)
        End Try
    End Function

    ReadOnly Property CEspecifica() As CGeralPRA
        Get
            ' Returns the object itself, so callers that reach automodules through CEspecifica get
            ' this class's members directly.
            Return Me
        End Get
    End Property

    Public Function HabilitaItem(ByVal sTool As String) As Boolean
        Try
            Return HabilitarItem(sTool)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    Public Function HabilitarItem(ByVal sTool As String) As Boolean
        Dim bRet As Boolean

        ' Errors are suppressed for the whole method, so a failing MDI, PRP or registry call is
        ' not passed to the menu code that asks about enabling.
        On Error Resume Next

        ' Before Logon no SCA object exists, so every item is reported as disabled.
        If prSCA Is Nothing Then
            Return False
        End If

        Dim flgMDIOffLine As Boolean = False

        If (Not Me.MDI Is Nothing) Then
            If (Not (Me.MDI.objPRP) Is Nothing) Then
                ' When the PRP object reports offline mode, items may be enabled even though SCA
                ' has no logged-in user.
                flgMDIOffLine = Me.MDI.objPRP.IsOffline()
            End If
        End If

        If ((prSCA.Logado() Or flgMDIOffLine)) Then
            ' Which items are enabled is decided by the subclass; this method only applies the
            ' login and offline gate.
            bRet = HabilitarItemMenu(sTool)
            On Error Resume Next
            ' After deciding, the registry is asked to build the menu structure for this item and
            ' exe, with False as the third argument.
            cAMGlobal.MontaEstruturaMenus(sTool, App.EXEName, False)
            Return bRet
        Else
            Return False
        End If
    End Function

#End Region

#Region "Métodos Set/Get"
    Property cGlobal() As Object
        Get
            Return cAMGlobal
        End Get
        Set(ByVal Value As Object)
            cAMGlobal = Value
        End Set
    End Property

    Property ObjInterface() As Object
        Get
            Return moObjInterface
        End Get
        Set(ByVal Value As Object)
            moObjInterface = Value
        End Set
    End Property

    Sub RetornaAutoModulosCarregados(ByRef oAM() As Object)
        Dim i, iTotAutomodulos As Integer

        Try
            ' The result is 1-based like the source: index 0 is left Nothing, and when no
            ' automodules are loaded oAM holds only that empty slot.
            ReDim oAM(0)

            iTotAutomodulos = 0
            For i = 1 To UBound(oAutoModulos)
                If Not oAutoModulos(i) Is Nothing Then
                    iTotAutomodulos = iTotAutomodulos + 1
                    ' Grows by one slot for each non-Nothing entry, so gaps in the source array
                    ' are dropped. Source entries 1, 3 and 4 set give oAM(1) to oAM(3).
                    ReDim Preserve oAM(iTotAutomodulos)
                    oAM(iTotAutomodulos) = oAutoModulos(i)
                End If
            Next
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Function Logado() As Boolean
        Try
            ' Asks the MDI form rather than SCA, so unlike HabilitarItem it needs ObjInterface to
            ' be set.
            Return MDI.Logado()
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

#End Region

End Class
