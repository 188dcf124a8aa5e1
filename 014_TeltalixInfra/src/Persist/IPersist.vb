Namespace Persist

    ''' <summary>
    ''' T needs a public parameterless constructor and must derive from BaseED.
    ''' </summary>
    Public Interface IPersist(Of T As {New, Infra.ED.BaseED})


        Sub Altera(ByVal ed As T, Optional ByVal persistCfg As PersistConfig = Nothing)


        ''' <summary>
        ''' The single-argument form lets callers skip passing a PersistConfig.
        ''' </summary>
        Function ConsultaSimples(ByVal ed As T) As T

        Function ConsultaSimples(ByVal ed As T, ByVal persistCfg As PersistConfig) As T
        <Obsolete("Utilize o método ConsultaSimples(BaseED, PersistConfig) ao invés deste.")> _
        Function ConsultaSimples(ByVal ed As T, ByVal exigeCHP As Boolean) As T


        ''' <summary>
        ''' Conta takes BaseED rather than T, so the search ED may differ from the persisted type;
        ''' the count is a Long.
        ''' </summary>
        Function Conta(ByVal edPesq As Infra.ED.BaseED) As Long


        Function Exclui(ByVal ed As T) As Long
        Function Exclui(ByVal ed As T, ByVal persistCfg As PersistConfig) As Long
        <Obsolete("Utilize o método Exclui(BaseED, PersistConfig) ao invés deste.")> _
        Function Exclui(ByVal ed As T, ByVal exigeCHP As Boolean) As Long

        ''' <summary>
        ''' Método de INSERT convencional
        ''' </summary>
        Function Inclui(ByVal ed As T) As Long


        ''' <summary>
        ''' Método de consulta com lista, que terá que carregar um IList de um ED esperado como parâmetro. A lista carregada
        ''' pode ser uma simples, uma paginada simples ou uma paginada continua/com total. 
        ''' </summary>
        ''' <param name="edPesq">ED que fará a carga das informações da lista</param>
        ''' <param name="propLista">Coleção de propriedades que será retornada pelo select sql.
        ''' Devem ser informadas a chave primária e demais propriedades que serão exibidas ao usuário.
        ''' Não deve conter chave estrangeira.</param>
        ''' <param name="propOrdem">Ordenação que será utilizada na query da lista</param>
        Function Lista(ByVal edPesq As Infra.ED.BaseED, ByVal propLista As IList(Of Reflection.PropertyInfo), ByVal propOrdem As IList(Of PersistOrdem), Optional ByVal lstConfig As ListaConfig = Nothing) As IList(Of T)

        ''' <summary>
        ''' Overload without ordering; here lstConfig is required, not optional.
        ''' </summary>
        Function Lista(ByVal edPesq As Infra.ED.BaseED, ByVal propLista As IList(Of Reflection.PropertyInfo), ByVal lstConfig As ListaConfig) As IList(Of T)

    End Interface

End Namespace
