''' <summary>Uma BaseListaObjED para CItemMenu. Não usar esta ClassBasica diretamente pois ela está interligada aos componentes da biblioteca</summary>
Public Class CItemMenuLista
    Inherits BaseListaObjED(Of CItemMenu)

    ''' <summary>
    ''' Copies this list's index base, so clones and FindAll results index the same way as the
    ''' source.
    ''' </summary>
    Public Overrides Function NovaLista() As BaseListaObjED(Of CItemMenu)
        NovaLista = New CItemMenuLista
        NovaLista.SetaBaseIndiceZERO(mbBaseIndiceZERO)
    End Function

    Public Overrides Function NovoObj() As CItemMenu
        Return New CItemMenu
    End Function

#Region "Método Próprios do Contrutor da Generic Type"

    ''' <summary>
    ''' Hides Insert from the editor. The two-argument Insert from BaseListaObjED stays callable.
    ''' </summary>
    <System.ComponentModel.Browsable(False),
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Overloads Sub Insert()

    End Sub

#End Region


End Class
