/*
 * Declares managed bindings to a COM component so .NET code can call into it: CVeiGenClass is an
 * imported coclass, identified by its GUID, that lists _CVeiGen and CVeiGen as its interfaces, and
 * _CVeiGen is a hidden interface declaring the same members. Every class member is extern with
 * InternalCall, so it has no managed body and the runtime forwards each call to the COM object.
 * Each member keeps the same DispId in the class and in _CVeiGen, so late-bound and interface
 * calls reach the same COM member. Object parameters and results travel as VARIANTs, strings as
 * BSTRs, and ref System.Array parameters carry arrays back to the caller.
 */
namespace ObveTra {
    
    
    /// <summary>
    /// Classe CVeiGen
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("997214CD-23BD-11D7-ADEA-0040A70482AC")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class CVeiGenClass : _CVeiGen, CVeiGen {
        
        /// <summary>
        /// Método Descricao
        /// </summary>
        /// <param name="sTabela">Parâmetro sTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="iIni">Parâmetro iIni</param>
        /// <param name="iFIM">Parâmetro iFIM</param>
        /// <returns>Retorna um objeto de acordo com a tabela solicitada.</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        public virtual extern object Descricao([System.Runtime.InteropServices.InAttribute()] ObveTra.enVeiDominios sTabela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref short iIni, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref short iFIM);

        /// <summary>
        /// Método MontaComboVei
        /// </summary>
        /// <param name="iTabela">Parâmetro iTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="oCombo">Parâmetro oCombo</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        public virtual extern void MontaComboVei([System.Runtime.InteropServices.InAttribute()] ObveTra.enVeiDominios iTabela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo);

        /// <summary>
        /// Método DescrMarca
        /// </summary>
        /// <param name="dCodMarca">Parâmetro dCodMarca</param>
        /// <param name="MostrarCodigo">Parâmetro MostrarCodigo</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        public virtual extern string DescrMarca([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodMarca, [System.Runtime.InteropServices.InAttribute()] bool MostrarCodigo = false);

        /// <summary>
        /// Método DescrProcesso
        /// </summary>
        /// <param name="dTipoProcesso">Parâmetro dTipoProcesso</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        public virtual extern string DescrProcesso([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object dTipoProcesso);

        /// <summary>
        /// Método DescrServico
        /// </summary>
        /// <param name="dCodServico">Parâmetro dCodServico</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        public virtual extern string DescrServico([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodServico);

        /// <summary>
        /// Método MotivoBaixa
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <returns>Retorna um motivo de baixa</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        public virtual extern string MotivoBaixa([System.Runtime.InteropServices.InAttribute()] byte iCodigo);

        /// <summary>
        /// Método SituacaoVeiculo
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <param name="iMotBaixa">Parâmetro iMotBaixa</param>
        /// <param name="sSamdBxTr">Parâmetro sSamdBxTr</param>
        /// <param name="sMunic">Parâmetro sMunic</param>
        /// <param name="sUF">Parâmetro sUF</param>
        /// <returns>Retorna uma situação de veículo</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        public virtual extern string SituacaoVeiculo([System.Runtime.InteropServices.InAttribute()] byte iCodigo, [System.Runtime.InteropServices.InAttribute()] byte iMotBaixa = 0, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sSamdBxTr = "", [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMunic = "", [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sUF = "");

        /// <summary>
        /// Método SitAtualizacaoVeiculo
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <param name="sMotivoPend">Parâmetro sMotivoPend</param>
        /// <returns>Retorna uma situação de atualização do veículo</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        public virtual extern string SitAtualizacaoVeiculo([System.Runtime.InteropServices.InAttribute()] byte iCodigo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMotivoPend = "");

        /// <summary>
        /// Método SitSeguro
        /// </summary>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="bDevolverCodigoNaLista">Parâmetro bDevolverCodigoNaLista</param>
        /// <returns>Retorna uma situação de seguro</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        public virtual extern string SitSeguro([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo, [System.Runtime.InteropServices.InAttribute()] bool bDevolverCodigoNaLista = false);

        /// <summary>
        /// Método SalvaChassi
        /// </summary>
        /// <param name="pChassi">Parâmetro pChassi</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        public virtual extern void SalvaChassi([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pChassi);

        /// <summary>
        /// Método SalvaPlaca
        /// </summary>
        /// <param name="pPlaca">Parâmetro pPlaca</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        public virtual extern void SalvaPlaca([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pPlaca);

        /// <summary>
        /// Método DescrCampoAlterado
        /// </summary>
        /// <param name="vCod">Parâmetro vCod</param>
        /// <param name="bMostraCodigo">Parâmetro MostraCodigo</param>
        /// <returns>Retorna uma descrição do campo alterado</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        public virtual extern object DescrCampoAlterado([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCod, [System.Runtime.InteropServices.InAttribute()] bool bMostraCodigo = false);

        /// <summary>
        /// Método DescrTransacao
        /// </summary>
        /// <param name="dCodTransacao">Parâmetro dCodTransacao</param>
        /// <param name="MostrarCodigo">Parâmetro MostrarCodigo</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        public virtual extern string DescrTransacao([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodTransacao, [System.Runtime.InteropServices.InAttribute()] bool MostrarCodigo = false);

        /// <summary>
        /// Método BloqDiesel
        /// </summary>
        /// <param name="vCodDescr">Parâmetro vCodDescr</param>
        /// <returns>Retorna um código de descrição</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        public virtual extern object BloqDiesel([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodDescr);

        /// <summary>
        /// Método DescrOperacao
        /// </summary>
        /// <param name="vCod">Parâmetro vCod</param>
        /// <returns>Retorna uma descrição da operação</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        public virtual extern string DescrOperacao([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCod);

        /// <summary>
        /// Método ListaTabela
        /// </summary>
        /// <param name="sTabela">Parâmetro sTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="sElementos">Parâmetro sElementos</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        public virtual extern void ListaTabela([System.Runtime.InteropServices.InAttribute()] ObveTra.enVeiDominios sTabela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sElementos);

        /// <summary>
        /// Método CalculaPlacaEmNumeros
        /// </summary>
        /// <param name="placa">Parâmetro placa</param>
        /// <returns>Retorna uma placa calculada em números.</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        public virtual extern string CalculaPlacaEmNumeros([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object placa);

        /// <summary>
        /// Método CalculaPlacaNormal 
        /// </summary>
        /// <param name="PlacaEmNumeros">Parâmetro PlacaEmNumeros</param>
        /// <returns>Retorna uma placa convertida para o formato normal.</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        public virtual extern string CalculaPlacaNormal([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object PlacaEmNumeros);

        /// <summary>
        /// Método ListaMarcas
        /// </summary>
        /// <param name="sLista">Parâmetro sLista</param>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="vDescricao">Parâmetro vDescricao</param>
        /// <param name="vTipoVeic">Parâmetro vTipoVeic</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        public virtual extern void ListaMarcas([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sLista, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescricao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTipoVeic);

        /// <summary>
        /// Método DescrItemFaturamento
        /// </summary>
        /// <param name="dCodigo">Parâmetro dCodigo</param>
        /// <returns>Retorna uma descrição de itens de faturamento</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        public virtual extern string DescrItemFaturamento([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodigo);

        /// <summary>
        /// Método AbrevCarroceria
        /// </summary>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <returns>Retorna uma string.</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        public virtual extern string AbrevCarroceria([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo);

        /// <summary>
        /// Método DescrRestricao
        /// </summary>
        /// <param name="iCodRestr">Parâmetro iCodRestr</param>
        /// <returns>Retorna uma descrição de restrições.</returns>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        public virtual extern string DescrRestricao([System.Runtime.InteropServices.InAttribute()] short iCodRestr);

        // The class interface's properties and events, which this class lacked.
        [System.Runtime.InteropServices.DispId(1745027072)]
        public virtual extern GDDtrataBD pGDDtrataBD { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispId(1745027072)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
    }
    
    /// <summary>
    /// Interface CVeiGen
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("997214CC-23BD-11D7-ADEA-0040A70482AC")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface _CVeiGen {
        
        /// <summary>
        /// Propriedade pGDDtrataBD
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        GDDtrataBD pGDDtrataBD {
            // The getter repeats the property's DispId 1745027072, the same id the class uses for
            // pGDDtrataBD, so a call through either one reaches the same COM member. The value
            // returned from COM is a native interface pointer, which the runtime wraps as a
            // GDDtrataBD. With no setter declared, callers can read this object through _CVeiGen
            // but cannot replace it. As with the other members, InternalCall means the runtime
            // supplies the call and there is no managed code behind it.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Método Descricao
        /// </summary>
        /// <param name="sTabela">Parâmetro sTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="iIni">Parâmetro iIni</param>
        /// <param name="iFIM">Parâmetro iFIM</param>
        /// <returns>Retorna um objeto de acordo com a tabela solicitada.</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Descricao([System.Runtime.InteropServices.In] ObveTra.enVeiDominios sTabela, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref short iIni, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref short iFIM);

        /// <summary>
        /// Método MontaComboVei
        /// </summary>
        /// <param name="iTabela">Parâmetro iTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="oCombo">Parâmetro oCombo</param>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaComboVei([System.Runtime.InteropServices.In] ObveTra.enVeiDominios iTabela, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo);

        /// <summary>
        /// Método DescrMarca
        /// </summary>
        /// <param name="dCodMarca">Parâmetro dCodMarca</param>
        /// <param name="MostrarCodigo">Parâmetro MostrarCodigo</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrMarca([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodMarca, [System.Runtime.InteropServices.In] bool MostrarCodigo = false);

        /// <summary>
        /// Método DescrProcesso
        /// </summary>
        /// <param name="dTipoProcesso">Parâmetro dTipoProcesso</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrProcesso([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object dTipoProcesso);

        /// <summary>
        /// Método DescrServico
        /// </summary>
        /// <param name="dCodServico">Parâmetro dCodServico</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrServico([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodServico);

        /// <summary>
        /// Método MotivoBaixa
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <returns>Retorna um motivo de baixa</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MotivoBaixa([System.Runtime.InteropServices.In] byte iCodigo);

        /// <summary>
        /// Método SituacaoVeiculo
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <param name="iMotBaixa">Parâmetro iMotBaixa</param>
        /// <param name="sSamdBxTr">Parâmetro sSamdBxTr</param>
        /// <param name="sMunic">Parâmetro sMunic</param>
        /// <param name="sUF">Parâmetro sUF</param>
        /// <returns>Retorna uma situação de veículo</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SituacaoVeiculo([System.Runtime.InteropServices.In] byte iCodigo, [System.Runtime.InteropServices.In] byte iMotBaixa = 0, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sSamdBxTr = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMunic = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sUF = "");

        /// <summary>
        /// Método SitAtualizacaoVeiculo
        /// </summary>
        /// <param name="iCodigo">Parâmetro iCodigo</param>
        /// <param name="sMotivoPend">Parâmetro sMotivoPend</param>
        /// <returns>Retorna uma situação de atualização do veículo</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SitAtualizacaoVeiculo([System.Runtime.InteropServices.In] byte iCodigo, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMotivoPend = "");

        /// <summary>
        /// Método SitSeguro
        /// </summary>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="bDevolverCodigoNaLista">Parâmetro bDevolverCodigoNaLista</param>
        /// <returns>Retorna uma situação de seguro</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SitSeguro([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo, [System.Runtime.InteropServices.In] bool bDevolverCodigoNaLista = false);

        /// <summary>
        /// Método SalvaChassi
        /// </summary>
        /// <param name="pChassi">Parâmetro pChassi</param>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SalvaChassi([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pChassi);

        /// <summary>
        /// Método SalvaPlaca
        /// </summary>
        /// <param name="pPlaca">Parâmetro pPlaca</param>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SalvaPlaca([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pPlaca);

        /// <summary>
        /// Método DescrCampoAlterado
        /// </summary>
        /// <param name="vCod">Parâmetro vCod</param>
        /// <param name="bMostraCodigo">Parâmetro MostraCodigo</param>
        /// <returns>Retorna uma descrição do campo alterado</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object DescrCampoAlterado([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCod, [System.Runtime.InteropServices.In] bool bMostraCodigo = false);

        /// <summary>
        /// Método DescrTransacao
        /// </summary>
        /// <param name="dCodTransacao">Parâmetro dCodTransacao</param>
        /// <param name="MostrarCodigo">Parâmetro MostrarCodigo</param>
        /// <returns>Retorna uma descrição</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrTransacao([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodTransacao, [System.Runtime.InteropServices.In] bool MostrarCodigo = false);

        /// <summary>
        /// Método BloqDiesel
        /// </summary>
        /// <param name="vCodDescr">Parâmetro vCodDescr</param>
        /// <returns>Retorna um código de descrição</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object BloqDiesel([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodDescr);

        /// <summary>
        /// Método DescrOperacao
        /// </summary>
        /// <param name="vCod">Parâmetro vCod</param>
        /// <returns>Retorna uma descrição da operação</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrOperacao([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCod);

        /// <summary>
        /// Método ListaTabela
        /// </summary>
        /// <param name="sTabela">Parâmetro sTabela do tipo "enVeiDominios (ObveTra)".</param>
        /// <param name="sElementos">Parâmetro sElementos</param>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListaTabela([System.Runtime.InteropServices.In] ObveTra.enVeiDominios sTabela, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref System.Array sElementos);

        /// <summary>
        /// Método CalculaPlacaEmNumeros
        /// </summary>
        /// <param name="placa">Parâmetro placa</param>
        /// <returns>Retorna uma placa calculada em números.</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CalculaPlacaEmNumeros([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object placa);

        /// <summary>
        /// Método CalculaPlacaNormal 
        /// </summary>
        /// <param name="PlacaEmNumeros">Parâmetro PlacaEmNumeros</param>
        /// <returns>Retorna uma placa convertida para o formato normal.</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CalculaPlacaNormal([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object PlacaEmNumeros);

        /// <summary>
        /// Método ListaMarcas
        /// </summary>
        /// <param name="sLista">Parâmetro sLista</param>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <param name="vDescricao">Parâmetro vDescricao</param>
        /// <param name="vTipoVeic">Parâmetro vTipoVeic</param>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListaMarcas([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref System.Array sLista, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.Optional] object vCodigo, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.Optional] object vDescricao, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.Optional] object vTipoVeic);

        /// <summary>
        /// Método DescrItemFaturamento
        /// </summary>
        /// <param name="dCodigo">Parâmetro dCodigo</param>
        /// <returns>Retorna uma descrição de itens de faturamento</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrItemFaturamento([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object dCodigo);

        /// <summary>
        /// Método AbrevCarroceria
        /// </summary>
        /// <param name="vCodigo">Parâmetro vCodigo</param>
        /// <returns>Retorna uma string.</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string AbrevCarroceria([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodigo);

        /// <summary>
        /// Método DescrRestricao
        /// </summary>
        /// <param name="iCodRestr">Parâmetro iCodRestr</param>
        /// <returns>Retorna uma descrição de restrições.</returns>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrRestricao([System.Runtime.InteropServices.In] short iCodRestr);
    }
}
