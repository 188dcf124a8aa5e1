' Shows a wizard step with a checkable grid of autoED rows and runs in one of two modes chosen at
' construction. Iniciar fills the grid from the shared AnaliseAutoVO: the search result list in
' Consitente mode, or AutosNaoSelecionados in Inconsistente mode. Salvar writes the ticked rows
' back to that object as AutosInclusao or AutosAnulacao. AnaliseAuto must be set before Iniciar or
' Salvar runs.
Imports FENROREL.SitTalonarioWS
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Util
Imports PRInfraStr.Controls.Wizards
Imports PRInfraStr.Controls.Form

Public Class UCPassoSelecao
    Inherits PRInfraStr.Controls.Wizards.prBaseWizard
    Implements IprWizard


    Enum TipoSelecao
        Consitente
        Inconsistente
    End Enum

    ''' <summary>
    ''' Fixed in the constructor, this mode decides both which list Iniciar shows and which array
    ''' Salvar fills.
    ''' </summary>
    Dim meTipoSelecao As TipoSelecao
    Dim mbCarregado As Boolean = False
    Dim moAnaliseAutoVO As AnaliseAutoVO

    Sub New(ByVal tipoSelecao As TipoSelecao)

        InitializeComponent()
        Me.meTipoSelecao = tipoSelecao

    End Sub

    Public ReadOnly Property Carregado() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Carregado
        Get
            Return mbCarregado
        End Get
    End Property

    Public Property AnaliseAuto() As AnaliseAutoVO
        Get
            Return moAnaliseAutoVO
        End Get
        Set(ByVal value As AnaliseAutoVO)
            moAnaliseAutoVO = Value
        End Set
    End Property

    Public Sub Carregar() Implements PRInfraStr.Controls.Wizards.IprWizard.Carregar

        mbCarregado = True

    End Sub

    Public Function Salvar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Salvar

        Dim listaAutoED As New List(Of autoED)

        ' CheckList gives the rows ticked in the "selecionar" column, and ItemED maps each one to
        ' its autoED. With three rows ticked the array holds three items; with none ticked it
        ' stays empty.
        For L As Integer = 0 To prDtgSelecao.CheckList("selecionar").Count - 1

            listaAutoED.Add(prDtgSelecao.ItemED(prDtgSelecao.CheckList("selecionar").Item(L)))

        Next

        If meTipoSelecao = TipoSelecao.Consitente Then
            moAnaliseAutoVO.AutosInclusao = listaAutoED.ToArray
        ElseIf meTipoSelecao = TipoSelecao.Inconsistente Then
            moAnaliseAutoVO.AutosAnulacao = listaAutoED.ToArray
        End If

        ' Always returns True.
        Return True

    End Function

    Public Function Validar() As Boolean Implements PRInfraStr.Controls.Wizards.IprWizard.Validar

        Try

            ' The step is valid only when the base validator holds no errors.
            Return MyBase.errValidador.Count() = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Public Sub Iniciar() Implements PRInfraStr.Controls.Wizards.IprWizard.Iniciar

        Try

            prOAT.Text = moAnaliseAutoVO.AutoPesqED.codOat

            ' Clearing the grid first stops rows from an earlier Iniciar call from piling up.
            prDtgSelecao.LimpaLista()

            Dim pesquisa As autoPesqED = moAnaliseAutoVO.AutoPesqED

            If meTipoSelecao = TipoSelecao.Consitente Then

                If pesquisa.lista IsNot Nothing Then
                    prDtgSelecao.AddElemento(pesquisa.lista, True)
                    ' In Consitente mode the full search list is also kept as Autos.
                    moAnaliseAutoVO.Autos = pesquisa.lista
                End If

            ElseIf meTipoSelecao = TipoSelecao.Inconsistente Then
                If AnaliseAuto IsNot Nothing AndAlso moAnaliseAutoVO.AutosNaoSelecionados.Length > 0 Then

                    prDtgSelecao.AddElemento(moAnaliseAutoVO.AutosNaoSelecionados, True)

                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


End Class
