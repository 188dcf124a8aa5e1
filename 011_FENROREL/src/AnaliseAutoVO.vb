''' <summary>
''' Holds the criteria of a record search, the array of records it returned, and the records chosen
''' for inclusion and for annulment. The constructor starts all three arrays empty, so
''' AutosNaoSelecionados can be read before any of them is set. AutosNaoSelecionados copies Autos
''' into a list and, for each included or annulled record, removes the first entry that IndexOf
''' matches in that list, then returns what remains. For example, 5 records with 1 included and 2
''' annulled leaves 2. Each chosen record must be found in Autos; otherwise IndexOf gives -1 and
''' RemoveAt throws ArgumentOutOfRangeException.
''' </summary>
Public Class AnaliseAutoVO

#Region "Atributos"
    Private moAutoPesqED As SitTalonarioWS.autoPesqED
    Private moAutos As SitTalonarioWS.autoED()
    Private moAutosInclusao As SitTalonarioWS.autoED()
    Private moAutosAnulacao As SitTalonarioWS.autoED()
#End Region

#Region "Construtores"
    Public Sub New()
        moAutoPesqED = New SitTalonarioWS.autoPesqED
        moAutos = New SitTalonarioWS.autoED() {}
        moAutosInclusao = New SitTalonarioWS.autoED() {}
        moAutosAnulacao = New SitTalonarioWS.autoED() {}
    End Sub
#End Region

#Region "Propriedades"

    Public Property AutoPesqED() As SitTalonarioWS.autoPesqED
        Get
            Return moAutoPesqED
        End Get
        Set(ByVal value As SitTalonarioWS.autoPesqED)
            moAutoPesqED = value
        End Set
    End Property

    Public Property Autos() As SitTalonarioWS.autoED()
        Get
            Return moAutos
        End Get
        Set(ByVal value As SitTalonarioWS.autoED())
            moAutos = value
        End Set
    End Property

    Public Property AutosInclusao() As SitTalonarioWS.autoED()
        Get
            Return moAutosInclusao
        End Get
        Set(ByVal value As SitTalonarioWS.autoED())
            moAutosInclusao = value
        End Set
    End Property

    Public Property AutosAnulacao() As SitTalonarioWS.autoED()
        Get
            Return moAutosAnulacao
        End Get
        Set(ByVal value As SitTalonarioWS.autoED())
            moAutosAnulacao = value
        End Set
    End Property

    Public ReadOnly Property AutosNaoSelecionados() As SitTalonarioWS.autoED()
        Get
            Dim lstAutos As New List(Of SitTalonarioWS.autoED)
            lstAutos.AddRange(moAutos)
            Dim oAutoInclusao As SitTalonarioWS.autoED
            Dim oAutoAnulacao As SitTalonarioWS.autoED
            For Each oAutoInclusao In moAutosInclusao
                lstAutos.RemoveAt(lstAutos.IndexOf(oAutoInclusao))
            Next
            For Each oAutoAnulacao In moAutosAnulacao
                lstAutos.RemoveAt(lstAutos.IndexOf(oAutoAnulacao))
            Next
            Return lstAutos.ToArray()
        End Get
    End Property
#End Region

End Class
