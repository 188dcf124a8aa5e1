Imports Teltalix.Infra.Configuracao

Public Class ConfiguracaoTests
    <Fact>
    Public Sub LeASecaoPrInfraConfigDoArquivoDeConfiguracao()
        ' Each assertion pairs one setting read from the section with its expected value.
        Dim cfg As PRInfraConfig = PRInfraConfig.GetPRInfraConfig
        Assert.Equal(Proxy.ProxyImplem.DynamicProxy, cfg.Proxy.Implementacao)
        Assert.False(cfg.Proxy.Contabilizacao)
        Assert.True(cfg.Persist.AtzLockOtimista)
        Assert.Equal(Seguranca.TipoSeguranca.SoeIbm, cfg.Seguranca.Implementacao)
        Assert.Equal("GID", cfg.Seguranca.Sistema.NomeSistemaSeg)
        ' Actions are looked up by a key made of interface and method, here "IContaRN.Debita", and
        ' each maps to its own security action name.
        Assert.Equal("GID_CONTA_DEBITA", cfg.Seguranca.Acoes("IContaRN.Debita").NomeAcaoSeg)
        ' <cacheAcoes> is absent: its defaults.
        Assert.Equal(30, cfg.Seguranca.CacheAcoes.TempoExpiracao)
    End Sub
End Class
