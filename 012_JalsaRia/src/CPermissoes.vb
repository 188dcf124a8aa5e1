''' <summary>
''' Provides the per-application context object that a host fills through Inicializa and clears
''' through FinalizaAplicacao, plus a small permission model checked against CFunGen.pSysComInterno.
''' CGeralPRP keeps the MDI form, container and automodule it is given, lazily builds a database
''' helper and a CFunGen, and forwards menu clicks, logon and form display to them, while subclasses
''' supply the configuration properties. CInterface only carries a CGeralPRP and optionally its MDI
''' form. Leaf permissions each answer Autorizado, and CConjPerm chains them left to right using the
''' AND/OR operator stored on each item. CBtnPermissoes holds click and hover handlers for a
''' permissions button.
''' </summary>
Public MustInherit Class CGeralPRP
    Protected moApp As CAppVB6 = Nothing
    Private moMDI As Object = Nothing
    Private moAutomodulo As ObveTra.CAutoModulos = Nothing
    Private moTrataBD As ObveTra.GDDtrataBD = Nothing
    Private moContainer As Object = Nothing
    Private moFunGen As CFunGen = Nothing

    Public MustOverride ReadOnly Property CodeName() As String
    Public MustOverride ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
    Public MustOverride ReadOnly Property UsarPRBarraStatus() As Boolean
    Public MustOverride ReadOnly Property GDDModuloID() As String
    Public MustOverride ReadOnly Property GDDVersaoModulo() As Integer
    Public MustOverride ReadOnly Property UsarMTM() As Boolean
    Public MustOverride ReadOnly Property SistemaCALMETEC() As Boolean
    Public MustOverride ReadOnly Property IsOffline() As Boolean
    Public MustOverride ReadOnly Property AmbienteOffLine() As Byte
    Public MustOverride ReadOnly Property ArquivoINI() As String
    Public MustOverride ReadOnly Property WindowPadraoMTM() As String
    Public MustOverride Function Title() As String
    Public MustOverride Sub ShowPreferencias()
    Public MustOverride ReadOnly Property PathPRP() As String

    ''' <summary>
    ''' Returns the protected moApp field, which subclasses may set; nothing in this class assigns
    ''' it.
    ''' </summary>
    Public Overridable Function Modulo() As CAppVB6
        Return moApp
    End Function

    ''' <summary>
    ''' Only stores the three references without checking them. Storing oAMGlobal into a
    ''' CAutoModulos field converts it, so an object of another type fails here and is wrapped by
    ''' the Catch.
    ''' </summary>
    Public Overridable Sub Inicializa(ByRef oAMGlobal As Object, ByRef oMDIform As Object, ByRef oContainer As Object)
        Try
            moContainer = oContainer
            moMDI = oMDIform
            moAutomodulo = oAMGlobal
        Catch e As Exception
            Throw New Exception("Erro na Inicialização da PRP do Aplicativo!", e)
        End Try
    End Sub

    Public Overridable ReadOnly Property Automodulo() As ObveTra.CAutoModulos
        Get
            Return moAutomodulo
        End Get
    End Property

    Public Overridable ReadOnly Property TrataBD() As ObveTra.GDDtrataBD
        Get
            Try
                ' The helper is built once and cached. While the automodule or its pSysCom is
                ' Nothing the field stays Nothing, so callers must handle a Nothing result and
                ' each later call tries again.
                If moTrataBD Is Nothing Then
                    If moAutomodulo Is Nothing Then
                        moTrataBD = Nothing
                    ElseIf moAutomodulo.pSysCom Is Nothing Then
                        moTrataBD = Nothing
                    Else
                        ' Goes through CreateGDD, casts to ObveTra._GDD, then calls CreateTrataBD;
                        ' a failed cast surfaces as the wrapped exception below.
                        moTrataBD = CType(moAutomodulo.pSysCom.CreateGDD(), ObveTra._GDD).CreateTrataBD
                    End If
                End If
                Return moTrataBD
            Catch e As Exception
                Throw New Exception("Erro no retorno no objeto TrataBD da PRP dessa Aplicação!", e)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Casts the object stored by Inicializa: gives Nothing before Inicializa or after
    ''' FinalizaAplicacao, and throws if the stored form is of another type.
    ''' </summary>
    Public Overridable ReadOnly Property MDI() As frmMDIpadrao
        Get
            Return CType(moMDI, frmMDIpadrao)
        End Get
    End Property

    ''' <summary>
    ''' Any failure is rethrown wrapped, so the function either returns True or throws; the early
    ''' False is never returned.
    ''' </summary>
    Public Overridable Function VerificaCaminho() As Boolean
        Try
            VerificaCaminho = False
            Dim oPaths As ObveTra.CPaths
            Dim sCaminho As String
            oPaths = CreateObject("ObveTra.CPaths")
            sCaminho = oPaths.RetornaCaminho(ObveTra.GIDpaths.hcmAppDesigner, CodeName)
            ' Adds a trailing backslash only when missing, so a path ending in "App" becomes
            ' "App\" and one already ending in "\" is left as it is.
            sCaminho &= IIf(Right(sCaminho, 1) = "\", "", "\")
            ' Dir returns an empty string when no matching directory exists, and only then is the
            ' directory tree created.
            If Dir(sCaminho, FileAttribute.Directory) = "" Then
                oPaths.MontaArvoreDiretorios(sCaminho)
            End If
            oPaths = Nothing
            VerificaCaminho = True
        Catch e As Exception
            Throw New Exception("Erro na verificação de caminhos da PRP dessa Aplicação!", e)
        End Try
    End Function

    ''' <summary>
    ''' Needs Inicializa first: with a Nothing automodule the call throws and surfaces as the
    ''' wrapped error that carries the tool name.
    ''' </summary>
    Public Overridable Sub MenuClicado(ByVal sTool As String)
        Try
            moAutomodulo.ClickMenu(sTool)
        Catch e As Exception
            Throw New Exception("Erro no clique do menu '" & sTool & "'", e)
        End Try
    End Sub

    Public Overridable Sub EfetuaLogon()
        Try
            ' Late-bound call on the stored MDI object, so the form given to Inicializa must
            ' expose EfetuaLogon or the call fails at run time.
            moMDI.EfetuaLogon()
        Catch e As Exception
            Throw New Exception("Erro nos procedimentos de logon da PRP dessa Aplicação!", e)
        End Try
    End Sub

    ''' <summary>
    ''' Empty hooks that a subclass can override to run code around logon and logoff.
    ''' </summary>
    Public Overridable Sub FinalLogoff()
    End Sub

    Public Overridable Sub IniciaLogon()
    End Sub

    Public Overridable Sub FinalLogon()
    End Sub

    ''' <summary>
    ''' Drops only these four references; moFunGen and moApp are kept, and with moAutomodulo
    ''' cleared, TrataBD returns Nothing afterwards.
    ''' </summary>
    Public Overridable Sub FinalizaAplicacao()
        Try
            moMDI = Nothing
            moContainer = Nothing
            moAutomodulo = Nothing
            moTrataBD = Nothing
        Catch e As Exception
            Throw New Exception("Erro nos procedimentos de finalização da PRP dessa Aplicação!", e)
        End Try
    End Sub

    Public ReadOnly Property FunGen() As CFunGen
        Get
            Try
                ' Built on first access, with its warning title taken from Title at that moment;
                ' the instance is reused, so later changes to Title are not picked up.
                If moFunGen Is Nothing Then
                    moFunGen = New CFunGen()
                    moFunGen.SetaTituloAvisos(Title)
                End If
                Return moFunGen
            Catch e As Exception
                Throw New Exception("Erro na criação do objeto de funções na PRP dessa Aplicação!", e)
            End Try
        End Get
    End Property

    Public Overridable Sub TrataAjuda(ByVal sTituloJanela As String)
    End Sub

    Public Overridable Sub FechaJanelas()
    End Sub

    Public Overridable Sub ShowForm(ByVal janela As Object, Optional ByVal modal As Boolean = False)
        Try
            ' Uses MDI as the parent; the Catch rethrows with the same message and keeps the
            ' original as the inner exception.
            CFunGen.ShowForm(janela, modal, MDI)
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Sub

End Class
''' <summary>
''' With the one-argument constructor pMDI stays Nothing.
''' </summary>
Public Class CInterface
    Private moPRP As CGeralPRP
    Private moMDI As frmMDIpadrao

    Public Sub New(ByVal oPRP As CGeralPRP)
        moPRP = oPRP
    End Sub

    Public Sub New(ByVal oPRP As CGeralPRP, ByVal oMDI As frmMDIpadrao)
        moPRP = oPRP
        moMDI = oMDI
    End Sub

    Public ReadOnly Property pGeralPRP() As CGeralPRP
        Get
            Return moPRP
        End Get
    End Property

    ''' <summary>
    ''' Only writes the list number to the debug output and reports success.
    ''' </summary>
    Public Function CarregaListaMensagensLogon(ByVal iLst As Short) As Boolean
        System.Diagnostics.Debug.Print("Lista de Mensagens de Logon (" + iLst.ToString() + ")!")
        Return True
    End Function

    Public ReadOnly Property pMDI() As frmMDIpadrao
        Get
            Return moMDI
        End Get
    End Property

End Class
''' <summary>
''' Each node answers Autorizado, and Operacao tells an enclosing CConjPerm how to join that node to
''' the result built so far.
''' </summary>
Public MustInherit Class CPermissao
    Protected miOperacao As tpOperLogica = tpOperLogica.operNaoInformado
    Public Enum tpOperLogica
        operNaoInformado
        operAND
        operOR
    End Enum
    Public MustOverride Function ToString() As String
    Public MustOverride Function Autorizado() As Boolean

    Protected Sub SetaOperacaoPorString(ByVal sOperacaoLogica As String)
        ' Comparison ignores case and surrounding spaces, so " ou " gives operOR; any other text,
        ' including an empty string, gives operNaoInformado, and a Nothing argument throws.
        Select Case sOperacaoLogica.ToUpper.Trim
            Case "OR", "OU"
                miOperacao = tpOperLogica.operOR
            Case "AND", "E"
                miOperacao = tpOperLogica.operAND
            Case Else
                miOperacao = tpOperLogica.operNaoInformado
        End Select
    End Sub

    Public ReadOnly Property Operacao() As tpOperLogica
        Get
            Return miOperacao
        End Get
    End Property

    Private msLabelText As String
    Public Property LabelText() As String
        Get
            Return msLabelText
        End Get
        Set(value As String)
            ' Removes every colon and ampersand, so a caption such as "&Nome:" is stored as
            ' "Nome"; assigning Nothing throws.
            msLabelText = value.Replace(":", "").Replace("&", "")
        End Set
    End Property

End Class

Public Class CPermTrans
    Inherits CPermissao

    Private msWindow As String
    Private msTransacao As String
    Private msFuncao As String

    Public Sub New(ByVal sWindow As String, ByVal sTransacao As String)
        Me.New(sWindow, sTransacao, "")
    End Sub

    ''' <summary>
    ''' Uppercases the names once so that the permission query and ToString both use that form. This
    ''' overload leaves the operator unset, which CConjPerm accepts only for the first element.
    ''' </summary>
    Public Sub New(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
        msWindow = sWindow.ToUpper
        msTransacao = sTransacao.ToUpper
        msFuncao = sFuncao.ToUpper
        miOperacao = CPermissao.tpOperLogica.operNaoInformado
    End Sub

    Public Sub New(ByVal iTpOper As CPermissao.tpOperLogica, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
        Me.New(sWindow, sTransacao, sFuncao)
        miOperacao = iTpOper
    End Sub

    Public Sub New(ByVal sOperacaoLogica As String, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
        Me.New(sWindow, sTransacao, sFuncao)
        SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Overrides Function ToString() As String
        ' The function appears in parentheses only when it is non-empty, so ("cad","inc") gives
        ' "CAD/INC->" followed by the result. Building the text runs a live permission query each
        ' time.
        Return (msWindow + "/" + msTransacao) & IIf(Not msFuncao = "", "(" & msFuncao & ")", "") & "->" & IIf(Autorizado, "Autorizado", "Não autorizado")
    End Function

    Public Overrides Function Autorizado() As Boolean
        ' Without the shared session object every check is denied instead of raising an error.
        If CFunGen.pSysComInterno Is Nothing Then Return False
        Return CFunGen.pSysComInterno.PossuiPerm2(msWindow, msTransacao, msFuncao)
    End Function

End Class

Public Class CPermTeltalixLogado
    Inherits CPermissao

    Public Sub New()

        miOperacao = CPermissao.tpOperLogica.operNaoInformado
    End Sub

    Public Sub New(ByVal iTpOperLogica As CPermissao.tpOperLogica)
        miOperacao = iTpOperLogica
    End Sub

    Public Sub New(ByVal sOperacaoLogica As String)
        SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Overrides Function ToString() As String
        Return "Usuário TELTALIX logado->" & IIf(Autorizado, "Autorizado", "Não autorizado")
    End Function

    ''' <summary>
    ''' Reads a login flag from the same shared object and is denied when that object is Nothing;
    ''' the class below follows the same pattern with another flag.
    ''' </summary>
    Public Overrides Function Autorizado() As Boolean
        If CFunGen.pSysComInterno Is Nothing Then Return False
        Return CFunGen.pSysComInterno.TeltalixLogado
    End Function

End Class
Public Class CPermCalmetecLogado
    Inherits CPermissao

    Public Sub New()

        miOperacao = CPermissao.tpOperLogica.operNaoInformado
    End Sub

    Public Sub New(ByVal iTpOperLogica As CPermissao.tpOperLogica)
        miOperacao = iTpOperLogica
    End Sub

    Public Sub New(ByVal sOperacaoLogica As String)
        SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Overrides Function ToString() As String
        Return "Usuário CALMETEC logado->" & IIf(Autorizado, "Autorizado", "Não autorizado")
    End Function

    Public Overrides Function Autorizado() As Boolean
        If CFunGen.pSysComInterno Is Nothing Then Return False
        Return CFunGen.pSysComInterno.CalmetecLogado
    End Function

End Class
Public Class CConjPerm
    Inherits CPermissao

    Private moPermissoes As ArrayList

    ''' <summary>
    ''' When this set is nested inside another CConjPerm, the operator given here joins the whole
    ''' set to the outer result.
    ''' </summary>
    Public Sub New(ByVal iTpOperLogica As CPermissao.tpOperLogica, ByVal ParamArray permissoes() As CPermissao)
        Me.New(permissoes)
        MyBase.miOperacao = iTpOperLogica
    End Sub

    Public Sub New(ByVal sOperacaoLogica As String, ByVal ParamArray permissoes() As CPermissao)
        Me.New(permissoes)
        MyBase.SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Sub New(ByVal ParamArray permissoes() As CPermissao)
        MyBase.New()
        moPermissoes = New ArrayList
        Dim c As Short
        For c = 0 To permissoes.Length - 1
            ' From the second element on, an operator is required because it decides how that
            ' element joins the running result; the first element's operator is ignored.
            If (c > 0) AndAlso (permissoes.GetValue(c).Operacao = CPermissao.tpOperLogica.operNaoInformado) Then
                Throw New Exception("Operação lógica deve ser informada a partir do segundo elemento do conjunto de permissões!")
            End If
            moPermissoes.Add(permissoes.GetValue(c))
        Next
    End Sub

    Public Overrides Function ToString() As String
        Dim b As Int16
        Dim sRet As String
        sRet = "( "
        For b = 0 To moPermissoes.Count - 1
            If b > 0 Then
                ' Any operator other than AND prints as " ou ", matching how Autorizado treats it.
                sRet &= IIf(moPermissoes(b).Operacao = CPermissao.tpOperLogica.operAND, " e ", " ou ")
            End If
            sRet &= CType(moPermissoes(b), CPermissao).ToString
        Next
        Return sRet & " )->" & IIf(Autorizado, "Autorizado", "Não autorizado")
    End Function

    Public Overrides Function Autorizado() As Boolean
        Dim b As Int16
        Dim bAtend As Boolean
        ' Needs at least one member, since item 0 is read directly. Items fold strictly left to
        ' right with no precedence: for A, OR B, AND C with A true and B, C false, it computes
        ' (True Or False) And False = False. And/Or do not short-circuit, so every member is
        ' queried.
        bAtend = moPermissoes(0).Autorizado
        For b = 1 To moPermissoes.Count - 1
            If moPermissoes(b).Operacao = CPermissao.tpOperLogica.operAND Then
                bAtend = bAtend And moPermissoes(b).Autorizado
            Else
                bAtend = bAtend Or moPermissoes(b).Autorizado
            End If
        Next
        Return bAtend
    End Function

End Class

Class CBtnPermissoes
    Private moBtnPerm As Button
    Private miSizeMin As Size

    Public Sub New(ByVal oFrmParent As Form)
        Try
        Catch ex As System.Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub


    Private Sub moBtnPerm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Disabled while the information is shown to block repeat clicks. Finally re-enables
            ' it even when the call fails, and errors go to CFunGen.TrataErro instead of
            ' propagating.
            moBtnPerm.Enabled = False
            CFunGen.MostraInfoPermissoes(moBtnPerm.Parent)
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        Finally
            moBtnPerm.Enabled = True
        End Try
    End Sub

    Private Sub moBtnPerm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hover enlarges the button to 32 by 32, and leaving restores the size kept in miSizeMin.
        moBtnPerm.Size = New Size(32, 32)
    End Sub

    Private Sub moBtnPerm_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        moBtnPerm.Size = miSizeMin
    End Sub
End Class
