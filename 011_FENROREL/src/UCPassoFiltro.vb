''' <summary>
''' Wizard step that collects the filter for a record search and stores it in an AnaliseAutoVO.
''' Carregar replaces the step's AnaliseAutoVO with a new empty one and marks the step loaded.
''' Salvar writes into that object, so Carregar must run, or AnaliseAuto must be set, before Salvar.
''' Salvar builds an autoPesqED from the organ code in prLocOAT and the fixed values 1 and 3,
''' marking each present through its Specified flag. It adds each period date only when its field
''' has text, converting the SAMD value with FunGen.ForData and CDate, and it always returns True.
''' Validar passes only while errValidador holds no entries.
''' </summary>
Public Class UCPassoFiltro
    Inherits PRInfraStr.Controls.Wizards.prBaseWizard
    Implements PRInfraStr.Controls.Wizards.IprWizard

#Region "Atributos"
    Private mbCarregado As Boolean = False
    Private moAnaliseAutoVO As AnaliseAutoVO
#End Region

#Region "Construtores"
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region

#Region "Propriedades"

    ReadOnly Property Carregado() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Carregado
        Get
            Return mbCarregado
        End Get
    End Property

    Public Property AnaliseAuto() As AnaliseAutoVO
        Get
            Return moAnaliseAutoVO
        End Get
        Set(ByVal value As AnaliseAutoVO)
            moAnaliseAutoVO = value
        End Set
    End Property
#End Region


#Region "Métodos"

    Public Sub Carregar() Implements PRInfraStr.Controls.Wizards.IprWizard.Carregar
        moAnaliseAutoVO = New AnaliseAutoVO
        mbCarregado = True
    End Sub

    Public Function Salvar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Salvar

        Dim moEditPesq As New SitTalonarioWS.autoPesqED
        moEditPesq.codOat = prLocOAT.CodOrgao
        moEditPesq.codOatSpecified = True
        moEditPesq.tpLista = 1
        moEditPesq.tpListaSpecified = True
        moEditPesq.indSituacao = 3
        moEditPesq.indSituacaoSpecified = True
        ' The period is optional: a date left empty is not sent.
        If Not String.IsNullOrEmpty(prDthInicio.Text) Then
            moEditPesq.dtInfrIni = CDate(FunGen.ForData(prDthInicio.SAMD))
            moEditPesq.dtInfrIniSpecified = True
        End If
        If Not String.IsNullOrEmpty(prDthFim.Text) Then
            moEditPesq.dtInfrFim = CDate(FunGen.ForData(prDthFim.SAMD))
            moEditPesq.dtInfrFimSpecified = True
        End If

        moAnaliseAutoVO.AutoPesqED = moEditPesq

        Return True

    End Function

    Public Function Validar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Validar
        Try
            Return (errValidador.Count() = 0)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

End Class
