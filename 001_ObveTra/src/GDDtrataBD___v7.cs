namespace ObveTra {
    using System;
    
    
    /// <summary>
    /// Wrapper class for COM component GDDtrataBD.GDD
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("63A7BFA3-D637-47DE-8ACE-4A7241DFCC5E")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface GDDtrataBD___v7 {
        
        /// <summary>
        /// The class is marked ComImport, so every member is dispatched to the COM object by its
        /// DispId rather than by its name. This value must stay equal to the id in the component's
        /// type library, or calls will reach a different member or fail at run time. The getter and
        /// setter below both carry this id. In COM they form one property with a get half and a put
        /// half, so all three attributes must change together.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        bool pNaoEfetuaAutoCompactacao {
            // The getter has no body. InternalCall with MethodCodeType.Runtime makes the runtime's
            // COM interop layer supply the implementation. Adding code here or removing the
            // attribute breaks the binding to the component.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The In attribute on the setter's value makes the bool travel one way only, from
            // caller to component. It keeps the same DispId as the getter so that both halves map
            // to the same COM property.
            [param: System.Runtime.InteropServices.In()]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Retorna o path completo do arquivo de configuração das aplicações da PR
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string pArquivoConfiguracao {
            // The property has only a getter, so callers cannot set the configuration file path
            // through this interface. The returned text is marshalled as a BSTR and arrives as a
            // managed string. A declared setter would need its own put entry in the type library.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Fecha um determinado banco de dados e decrementa contador das instâncias do banco
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void FechaBanco([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Fecha um determinado banco de dados e decrementa contador das instâncias do banco
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void FechaBancoObj([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objBanco);
        
        /// <summary>
        /// Fecha um determinado banco de dados e decrementa contador das instâncias do banco
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void FechaBancoStr([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);
        
        /// <summary>
        /// Grava o path do banco de dados informado em um determinado ambiente
        /// </summary>
        /// <param name="Ambiente">Número ou sigla do ambiente onde o path será gravado</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GravaPathMDB([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Caminho, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Lê o path de um determinado banco de dados em um dado ambiente
        /// </summary>
        /// <param name="Ambiente">Número ou sigla do ambiente do qual o path será retornado</param>
        /// <returns>Path do banco de dados</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string LePathMDB([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] string CaminhoDefault);
        
        /// <summary>
        /// Seta a Info do Ambiente para as Rotinas de Auto Compactação
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetaInfoAmbienteAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Grava o número de dias para que o banco de dados seja compactado
        /// </summary>
        /// <param name="iNroDias">Número de dias a serem gravados</param>
        /// <param name="iAmbiente">Número ou sigla do ambiente onde será gravado</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GravaNroDiasAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] short iNroDias, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAmbiente);
        
        /// <summary>
        /// Lê o número de dias para que o banco de dados seja compactado
        /// </summary>
        /// <param name="Ambiente">Número ou sigla do ambiente de onde será lido</param>
        /// <returns>Número de dias</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        short LeNroDiasAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Verifica a existência de uma tabela em um banco de dados
        /// </summary>
        /// <returns>Verdadeiro se tabela existir</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool ExisteTabela([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oMDB);
        
        /// <summary>
        /// Verifica a existência de um campo em uma tabela de um banco de dados
        /// </summary>
        /// <returns>Verdadeiro se campo existir</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool ExisteCampo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sCampo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object MDB);
        
        /// <summary>
        /// Monta o path do backup de acordo com o ambiente corrente ex: c:\Backups\ClisUrb.DBN
        /// </summary>
        /// <returns>Path completo</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string MontaPathBackup([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco);
        
        /// <summary>
        /// Monta o nome do arquivo que conterá o backup de acordo com a data informada ou a data atual do servidor
        /// </summary>
        /// <param name="iAmb">Número ou sigla do ambiente</param>
        /// <param name="vTipoCopia">1 = Endereços, 2 = Clientes, 3 = Endereços e Clientes</param>
        /// <param name="vDateTime">Data no formato Date</param>
        /// <returns>Nome do arquivo ClisUrbAAAAMMDD-0.DBN</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object MontaNomeArqBackup([global::System.Runtime.InteropServices.InAttribute()] short iAmb, [global::System.Runtime.InteropServices.InAttribute()] short vTipoCopia, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDateTime);
        
        /// <summary>
        /// Efetua o Backup/Compactação dos Bancos de Dados
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void EfetuaBackup([global::System.Runtime.InteropServices.InAttribute()] short iTipoBanco, [global::System.Runtime.InteropServices.InAttribute()] short iAmbiente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sBancoAtual, [global::System.Runtime.InteropServices.InAttribute()] short vTipoCopia, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bCompactaBanco);
        
        /// <summary>
        /// Lê o path onde os backup serão realizados
        /// </summary>
        /// <returns>Path onde serão realizados os backups</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string LePathBackups();
        
        /// <summary>
        /// Grava o path onde os backup serão realizados
        /// </summary>
        /// <param name="sPath">Path onde serão realizados os backups</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GravaPathBackups([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath);
        
        /// <summary>
        /// Lê a opção de AutoBackup
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Grava a opção de AutoBackup
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object GravaOptAutoBackup([global::System.Runtime.InteropServices.InAttribute()] bool bValor);
        
        /// <summary>
        /// Retorna a descrição de um tipo de banco de dados
        /// </summary>
        /// <param name="TipoBanco">Tipo do banco de dados</param>
        /// <returns>Descrição do tipo de banco</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string DescrTipoBanco([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco);
        
        /// <summary>
        /// Inicializa informações para uma sessão de troca de Bancos de Dados
        /// </summary>
        /// <param name="sModuloID">String com o módulo atual - campo moduloID da tabela ClaVersoes</param>
        /// <param name="iVersaoModulo">Versão do módulo Integer</param>
        /// <remarks>As hipóteses de módulos de tabelas são:
        ///                              AGEN, CSPR, GENE, GLOG, ALTW, ROTWIN</remarks>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void InicializaInfoSistema([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [global::System.Runtime.InteropServices.InAttribute()] short iVersaoModulo);
        
        /// <summary>
        /// Atualiza todas as versões das tabelas do banco de dados atualmente carregado
        /// </summary>
        /// <param name="vModulosID">Array de campos pr_modulos para ser preenchido no caso da atualização gerar a necessidade de outro módulo também ser atualizado</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void AtualizaTodasTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref System.Array vModulosID);
        
        /// <summary>
        /// Atualiza versão de uma determinada tabela do banco de dados atualmente carregado
        /// </summary>
        /// <param name="sCodTabela">Código da tabela a ser atualizada</param>
        /// <param name="iVerModuloTab">Versão da tabela no módulo</param>
        /// <returns>Verdadeiro se atualização ocorreu com sucesso</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool AtualizaUmaTabela([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] short iVerModuloTab, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bForcaAtualizacaoTotal, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);
        
        /// <summary>
        /// Retorna o path default de bancos de todos os ambientes
        /// </summary>
        /// <returns>Path Padrão onde se encontram os bancos de dados</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// Abre o banco de dados de clientes
        /// </summary>
        /// <param name="TipoBanco">Banco logístico desejado</param>
        /// <returns>DataBase do controlador das bases de dados da PR</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.PRDataBase AbrePRBanco([global::System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoMDB TipoBanco);
        
        /// <summary>
        /// Função para criar endereço em objeto
        /// </summary>
        /// <returns>Nova instância de um objeto</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.CEndereco CreateCEndereco();
        
        /// <summary>
        /// Função para criar Físico/Jurídico em objeto
        /// </summary>
        /// <returns>Nova instância de um objeto</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.CFisJur CreateCFisJur();
        
        /// <returns>Nova instância de um objeto</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// Retorna o DataBase do banco do controlador principal
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ObveTra.GDD pGDD {
            // The getter hands back an interface pointer that is wrapped as ObveTra.GDD because
            // of UnmanagedType.Interface. The DispId is shared with the property declaration, and
            // both must match the type library.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Monta uma coleção string descrição do domínio correspondente
        /// </summary>
        /// <param name="sCodTabela">Sigla da Tabela de Domínio (ex: TpEsp, CorPdr,GnFretP)</param>
        /// <param name="vDominio">Código da entrada no domínio</param>
        /// <returns>Coleção string descrição do domínio correspondente</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string DescrDominio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDominio);
        
        /// <summary>
        /// Monta um controle combo_box com a descrição do página/campo corrente
        /// </summary>
        /// <param name="oCombo">Combo a ser montado (não pode ser tipado p/não obrigar tela ter referência para uso desta DLL)</param>
        /// <param name="sCodTabela">Sigla da Tabela de Domínio (ex: TpEsp)</param>
        /// <param name="bCodigoComDescricao">Adiciona ao combo_item o código da tabela com a descrição?(opcional-padrão sim))</param>
        /// <param name="bLinhaEmBranco">Adiciona linha em branco no início do combo?(opcional-padrão sim))</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MontaComboDominio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bCodigoComDescricao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bLinhaEmBranco);
        
        /// <summary>
        /// Retorna array com os IDispatch dos Bancos de dados abertos
        /// </summary>
        /// <param name="sArrayMDBs">Referência à variável array para receber a lista de bancos</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object RetornaArrayMDBsAbertos([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sArrayMDBs);
        
        /// <summary>
        /// Retorna uma string informando a versão do sistema ex: 1 ou 7
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
        string pSiglaSistema {
            // The value is marshalled back as a BSTR. The existing summary gives 1 or 7 as
            // examples, so callers receive that text as a string and not as a number. The property
            // is read-only in this interface.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Retorna a versão do banco de dados que suporta a versão específica do sistema?
        /// </summary>
        /// <returns>Versao do banco</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
        short pVersaoSistema {
            // A plain short needs no MarshalAs attribute because it maps directly to a 16-bit COM
            // integer. The property has no setter here, so the version can only be read.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Abre um determinado banco de dados e incrementa contador das instâncias do banco
        /// </summary>
        /// <param name="TipoBanco">Tipo de Banco de Dados a ser aberto</param>
        /// <param name="sCaminho">String com caminho do mdb</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object AbreBancoStr([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);
        
        /// <summary>
        /// This method takes no arguments and returns nothing. It is bound only through DispId
        /// 1610809445, so that id must stay in sync with the component's type library, as it must
        /// for every other member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809445)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ConsultaBancosEmUso();
        
        /// <summary>
        /// Inicializa informações para uma sessão de troca de Bancos de Dados do módulo Secundário
        /// </summary>
        /// <param name="sModuloIDSecundario">String com o módulo atual - campo moduloIDSecundario da tabela ClaVersoes</param>
        /// <param name="iVerModuloSecundario">Versão do módulo Integer</param>
        /// <remarks>As hipóteses de módulos de tabelas são:
        ///                              AGEN, CSPR, GENE, GLOG, ALTW, ROTWIN</remarks>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void InicializaInfoSistemaSecundario([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloIDSecundario, [global::System.Runtime.InteropServices.InAttribute()] short iVerModuloSecundario);
        
        /// <summary>
        /// Monta uma coleção com as tabelas que estão desatualizadas
        /// </summary>
        /// <param name="cTabelas">Coleção que será montada por esta função</param>
        /// <remarks>Opcionalmente é possível passar como argumento uma tabela específica e a versão do módulo que ela representa</remarks>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MontaListaTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] short iVerModuloTab, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);
        
        /// <summary>
        /// Atualiza versão de uma determinada tabela do banco de dados atualmente carregado
        /// </summary>
        /// <param name="bForcaAtualizacaoTotal">Parâmetro opcional para determinar se seguirá o procedimento normal de só baixar os dados da base central caso necessário</param>
        /// <returns>Verdadeiro se atualização ocorreu com sucesso</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809503)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool AtualizaListaTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bForcaAtualizacaoTotal);
        
        /// <summary>
        /// Executa uma instrução do processo de transação do banco de dados
        /// </summary>
        /// <param name="iEtapaTrans">Informa qual etapa da transação será realizada</param>
        /// <param name="bDesprezarErros">Informa se durante a transação serão desprezados erros (tentar retomar durante a transação)</param>
        /// <param name="iWorkSpace">Número do Workspace a ser dado o commit</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809514)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ExecTrans([global::System.Runtime.InteropServices.InAttribute()] ObveTra.enDAOTransaction iEtapaTrans, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bDesprezarErros, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iWorkSpace);
        
        /// <summary>
        /// Retorna uma instancia de PRRecordSet referente ao tipo de banco solicitado (utiliza sempre o Workspace 0)
        /// </summary>
        /// <param name="TipoBanco">Tipo do banco de dados</param>
        /// <param name="Comando">Comando SQL que gerará o conjunto de registros correspondente</param>
        /// <param name="Tipo">Tipo do RecordSet(opcional - caso nao informado, será adota-se o tipo PRSnapShot)</param>
        /// <param name="Opcoes">Constantes que descrevem alguns métodos de acesso ao PRRecordSet(opcional)</param>
        /// <param name="LockEdit">Bloqueios a serem implementados se a edição for possível
        /// (opcional - o padrão é LockPessimistic se omitido)</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809533)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.PRRecordSet AbrePRRecordSet([global::System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoMDB TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);
        
        /// <summary>
        /// Retorna uma instancia de PRRecordSet referente ao MDB indicado (utiliza sempre o Workspace 0)
        /// </summary>
        /// <param name="sCaminhoBanco">Path do MDB onde será gerado o RecordSet</param>
        /// <param name="Comando">Comando SQL que gerará o conjunto de registros correspondente</param>
        /// <param name="Tipo">Tipo do RecordSet(opcional - caso nao informado, será adota-se o tipo PRSnapShot)</param>
        /// <param name="Opcoes">Constantes que descrevem alguns métodos de acesso ao PRRecordSet(opcional)</param>
        /// <param name="LockEdit">Bloqueios a serem implementados se a edição for possível
        /// (opcional - o padrão é LockPessimistic se omitido)</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.PRRecordSet AbrePRRecordSetStr([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);
        
        /// <summary>
        /// Indica se o Banco de Logradouros deverá ser criado automaticamente, caso o usuário grave configuração simples
        /// </summary>
        /// <returns>Estado da criação automática True/False</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
        bool CriarBancoLogradouroAutomaticamente {
            // This id sits in a different numeric range from the other properties. It still has to
            // equal the value the component publishes, and the getter and setter must keep sharing
            // it.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // The setter accepts the flag as an input-only bool. The summary ties it to automatic
            // creation when the user saves a simple configuration, and this interface only stores
            // the value in the component.
            [param: System.Runtime.InteropServices.In()]
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Função para criar Situações em Objeto
        /// </summary>
        /// <returns>Nova instância de um objeto</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ObveTra.CSitGen CreateCSitGen();
        
        /// <summary>
        /// Inicializa informações de um Módulo Auxiliar de versionamento
        /// </summary>
        /// <param name="sModuloID">String com o Módulo ID</param>
        /// <param name="iVerModulo">Versão do módulo Integer</param>
        /// <remarks>Isto é necessário para que as tabelas do módulo possam utilizar funções que se baseiem nas
        ///               funções da coleção InfoSistema</remarks>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void InicializaInfoModuloAuxiliar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [global::System.Runtime.InteropServices.InAttribute()] short iVerModulo);
        
        /// <summary>
        /// Seta a variável publica de controle dos objetos instanciados na DLL
        /// </summary>
        /// <param name="oInterface">Referência do objeto a ser incluído no Pool</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809629)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetaObjInterface([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oInterface);
        
        /// <summary>
        /// Retorna o IDispatch da interface ?? Utilizada para termos um controle 
        ///           dos Objetos e Interfaces criadas pela DLL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
        object pInterface {
            // The getter returns the object as a raw IDispatch because of UnmanagedType.IDispatch.
            // Callers therefore receive a late-bound object rather than a typed interface. No
            // setter is declared, so the object is supplied through SetaObjInterface, and this
            // property only reads it back.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }
    }
}
