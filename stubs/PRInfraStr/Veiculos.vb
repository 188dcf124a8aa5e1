' Stand-ins for PRInfraStr's vehicle pieces (the PRInfraStr framework is not in this tree): the
' plate field (Controls.Veiculos.VeiPlaca) and the search of the vehicle register
' (Util.Veiculos.VeiSel). The register itself (RENAVAM) can't be had: VeiSel finds no vehicle.
Namespace Controls.Veiculos

    ''' <summary>
    ''' JalsaRia's text box for a plate: upper case, letters and digits, seven characters.
    ''' </summary>
    Public Class VeiPlaca
        Inherits JalsaRia.prTextBox

        Public Sub New()
            MyBase.New()
            SomenteMaiusculas = True
            MaxLength = 7
        End Sub

        ''' <summary>
        ''' A foreign plate takes any letters and digits; a Brazilian one is AAA9999 or, in the
        ''' Mercosul pattern, AAA9A99.
        ''' </summary>
        Public Property Estrangeira As Boolean

        Public Function IsValid() As Boolean
            Dim sPlaca As String = Text.Trim.ToUpper
            If sPlaca = "" Then Return True
            If Estrangeira Then Return sPlaca Like "*[A-Z0-9]*"
            Return sPlaca Like "[A-Z][A-Z][A-Z]#[A-Z0-9]##"
        End Function

    End Class

End Namespace

Namespace Util.Veiculos

    Public Class VeiculoED
        Public Property Placa As String
        Public Property DescrMarca As String
        Public Property DescrEspecie As String
    End Class

    ''' <summary>
    ''' Search of the vehicle register by plate, chassis or RENAVAM. The register can't be had
    ''' here: every search finds nothing.
    ''' </summary>
    Public Class VeiSel
        Private moLista As New List(Of VeiculoED)

        Public Property ConsultaPreMercosul As Boolean

        Public Function Localizar(ByVal sPlaca As String, ByVal sChassi As String, ByVal sRenavam As String) As Boolean
            moLista.Clear()
            Return False
        End Function

        Public ReadOnly Property QtdItensLista() As Integer
            Get
                Return moLista.Count
            End Get
        End Property

        Public Function getVeiculo(ByVal iIndice As Integer) As VeiculoED
            Return moLista(iIndice)
        End Function
    End Class

End Namespace

Namespace Controls

    ''' <summary>
    ''' Kinds of a driver's document.
    ''' </summary>
    Public Enum TipoDocumento
        CNH
        Permissao
        RG
        Ident_Militar
        CPF
    End Enum

End Namespace

Namespace Util.Habilitacao

    Namespace ED
        Public Class CondutorED
            Public Property CondNome As String
            Public Property CondCPF As String
            Public Property CnhFormulario As String
            Public Property CondIdentNro As String
            Public Property CondIdentOrgao As String
            Public Property CondSAMDNasc As String
            Public Property CondSexo As String
        End Class

        Public Class ListaCondutorED
            Inherits List(Of CondutorED)
        End Class
    End Namespace

    ''' <summary>
    ''' Search of the drivers' register (RENACH) by document. The register can't be had here:
    ''' every search finds nobody.
    ''' </summary>
    Public Class CondSel
        Public ReadOnly ListaCondutor As New ED.ListaCondutorED

        Public Function LocalizarPorDocumento(ByVal sTipoDoc As PRInfraStr.Controls.TipoDocumento, ByVal sNroDoc As String, ByVal sUfDoc As String, ByVal sUf As String) As Boolean
            ListaCondutor.Clear()
            Return False
        End Function

        Public ReadOnly Property QtdItensLista() As Integer
            Get
                Return ListaCondutor.Count
            End Get
        End Property

        Public Function getCondutor(ByVal iIndice As Integer) As ED.CondutorED
            Return ListaCondutor(iIndice)
        End Function
    End Class

End Namespace
