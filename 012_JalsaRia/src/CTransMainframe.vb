''' <summary>
''' Base class for mainframe transaction layouts. Each instance gets an input and an output
''' collection from a late-bound ObveTra.CMfTransacao COM object, and the constructor then calls the
''' subclass's InicializaCampos to describe the fields. Subclasses build layouts through the
''' protected Define, ReDefine and group methods, which forward to that same COM object and pass the
''' record position ByRef so the COM side can update it. When CDK_Client is defined, those methods
''' compile to empty bodies. The shared StringToCampo and CampoToString wrap an object in
''' CTransacaoCOM and have a fresh COM instance convert between a flat string and its fields.
''' </summary>
Public MustInherit Class CTransMainframe

    Public sTransacao As String
    Public sSistema As String
    Public sJob As String
    Public sPrograma As String
    Public bVELTADEX As Boolean
	
    Public Cin As Object
    Public Cout As Object

    Public sWindow As String

    ''' <summary>
    ''' The field initializer runs before the constructor body, so moTr already exists when New asks
    ''' it for collections.
    ''' </summary>
    Private moTr As Object = CreateObject("ObveTra.CMfTransacao")

    Public Sub New()

        ' Cin and Cout are created before InicializaCampos runs, so a subclass's definitions do
        ' not see them as Nothing.
        Cin = moTr.NewCollection
        Cout = moTr.NewCollection

        'Prepara os campos das transaçôes
        Call InicializaCampos()

    End Sub

    Protected MustOverride Sub InicializaCampos()

    ''' <summary>
    ''' This is shared and has no instance moTr, so it creates its own COM object on every call.
    ''' </summary>
    Public Shared Sub StringToCampo(ByRef oTrans As Object, ByVal sEntrada As String)

        Dim oCom As CTransacaoCOM
        Dim moTr As ObveTra.CMfTransacao = CreateObject("ObveTra.CMfTransacao")

        oCom = New CTransacaoCOM(oTrans)
        moTr.StringToCampo(oCom, sEntrada)

    End Sub

    ''' <summary>
    ''' Returns whatever string the COM object builds from the wrapped object's fields, using a new
    ''' COM instance per call.
    ''' </summary>
    Public Shared Function CampoToString(ByRef sClasse As Object) As String

        Dim oCom As CTransacaoCOM
        Dim moTr As ObveTra.CMfTransacao = CreateObject("ObveTra.CMfTransacao")

        oCom = New CTransacaoCOM(sClasse)
        CampoToString = moTr.CampoToString(oCom)

    End Function

    ''' <summary>
    ''' The value is read from the COM object on each access rather than stored here.
    ''' </summary>
    Protected ReadOnly Property SIZE_NOVO_HDR_IN() As Integer
        Get
            SIZE_NOVO_HDR_IN = moTr.SIZE_NOVO_HDR_IN
        End Get
    End Property

    Protected ReadOnly Property SIZE_NOVO_HDR_OUT() As Integer
        Get
            SIZE_NOVO_HDR_OUT = moTr.SIZE_NOVO_HDR_OUT
        End Get
    End Property

    ''' <summary>
    ''' Returns 0, the same value as enumTipoCampoMainframe.PIC_NUM; PIC_ALFA matches it with 1.
    ''' </summary>
    Protected ReadOnly Property PIC_NUM() As Short
        Get
            PIC_NUM = 0
        End Get
    End Property

    Protected ReadOnly Property PIC_ALFA() As Short
        Get
            PIC_ALFA = 1
        End Get
    End Property

    ''' <summary>
    ''' The Cin and Cout parameters shadow the instance fields, so the collections passed in are
    ''' used, not the fields.
    ''' </summary>
    Protected Sub DefineHeader90(ByVal sMsgKey As String, ByVal Cin As Object, ByVal Cout As Object)
#If Not CDK_Client Then        
        Call moTr.DefineHeader90(sMsgKey, Cin, Cout)
#End If
    End Sub

    ''' <summary>
    ''' By default a header is defined and both input and output are treated as non-binary.
    ''' </summary>
    Protected Sub DefineTransacao(ByVal sMsgKey As String, ByVal Cp_in As Object, ByVal Cp_out As Object, Optional ByVal bDefineHeader As Boolean = True, Optional ByVal bEntradaBinaria As Boolean = False, Optional ByVal bSaidaBinaria As Boolean = False)
#If Not CDK_Client Then        
        Call moTr.DefineTransacao(sMsgKey, Cp_in, Cp_out, bDefineHeader, bEntradaBinaria, bSaidaBinaria)
#End If
    End Sub

    Protected Enum enumTipoCampoMainframe
        PIC_NUM = 0
        PIC_ALFA = 1
    End Enum

    ''' <summary>
    ''' By default, text is uppercased, accents are removed and blanks are kept, since bSemBrancos
    ''' is False.
    ''' </summary>
    Protected Sub DefineCampos2(ByRef sClasse As Object, _
                               ByVal sCampo As String, _
                               ByVal lTam As Integer, _
                               ByVal eTipo As enumTipoCampoMainframe, _
                               ByRef lposreg As Integer, _
                               Optional ByVal bGrupo As Boolean = False, _
                               Optional ByRef iGrupo As Object = 0, _
                               Optional ByVal sDescricao As String = "", _
                               Optional ByVal bUpperCase As Boolean = True, _
                               Optional ByVal bSemAcentuacao As Boolean = True, _
                               Optional ByVal bSemBrancos As Boolean = False)

#If Not CDK_Client Then
        Call moTr.DefineCampos2(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
#End If
       
    End Sub

    ''' <summary>
    ''' This has the same signature as DefineCampos2 and calls the same COM method, so the two are
    ''' interchangeable.
    ''' </summary>
    Protected Sub DefineCampos(ByRef sClasse As Object, _
                               ByVal sCampo As String, _
                               ByVal lTam As Integer, _
                               ByVal eTipo As enumTipoCampoMainframe, _
                               ByRef lposreg As Integer, _
                               Optional ByVal bGrupo As Boolean = False, _
                               Optional ByRef iGrupo As Object = 0, _
                               Optional ByVal sDescricao As String = "", _
                               Optional ByVal bUpperCase As Boolean = True, _
                               Optional ByVal bSemAcentuacao As Boolean = True, _
                               Optional ByVal bSemBrancos As Boolean = False)

#If Not CDK_Client Then
        Call moTr.DefineCampos2(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
#End If
    
    End Sub

    ''' <summary>
    ''' iGrupo and lposreg are passed ByRef, so the COM object can update the caller's group index
    ''' and position.
    ''' </summary>
    Protected Sub DefineGrupo(ByRef oClasse As Object, ByVal sCampo As String, ByRef lposreg As Integer, ByRef iGrupo As Integer, ByVal iQtdOcorr As Short)
#If Not CDK_Client Then
        Call moTr.DefineGrupo(oClasse, sCampo, lposreg, iGrupo, iQtdOcorr)
#End If
    End Sub

    ''' <summary>
    ''' Receives the same ByRef group index and position used by DefineGrupo.
    ''' </summary>
    Protected Sub EncerraGrupo(ByRef oClasse As Object, ByRef iGrupo As Integer, ByRef lposreg As Integer)
#If Not CDK_Client Then
    Call moTr.EncerraGrupo(oClasse, iGrupo, lposreg)

#End If
    End Sub

    ''' <summary>
    ''' The arguments go unchanged to moTr.ReDefineCampos, with the same defaults as DefineCampos.
    ''' </summary>
    Protected Sub ReDefineCampos(ByRef sClasse As Object, _
                                 ByVal sCampo As String, _
                                 ByVal lTam As Integer, _
                                 ByVal eTipo As enumTipoCampoMainframe, _
                                 ByRef lposreg As Integer, _
                                 Optional ByVal bGrupo As Boolean = False, _
                                 Optional ByRef iGrupo As Object = 0, _
                                 Optional ByVal sDescricao As String = "", _
                                 Optional ByVal bUpperCase As Boolean = True, _
                                 Optional ByVal bSemAcentuacao As Boolean = True, _
                                 Optional ByVal bSemBrancos As Boolean = False)
#If Not CDK_Client Then
        Call moTr.ReDefineCampos(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
#End If
    
    End Sub

    ''' <summary>
    ''' iGrupo is typed Object here but Integer in DefineGrupo, so an Integer variable has to be
    ''' boxed to pass ByRef.
    ''' </summary>
    Protected Sub ReDefineGrupo(ByRef sClasse As Object, ByVal sCampo As String, ByRef lposreg As Integer, ByRef iGrupo As Object, ByVal iQtdOcor As Short)
#If Not CDK_Client Then
    Call moTr.ReDefineGrupo(sClasse, sCampo, lposreg, iGrupo, iQtdOcor)
#End If
    End Sub

End Class
