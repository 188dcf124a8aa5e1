/*
 * Declares a COM interface that managed code uses to call into an existing COM object, with no
 * managed bodies: each member is an InternalCall stub, and the runtime forwards the call across
 * the interop boundary and converts the arguments. Object references cross as IDispatch or typed
 * interface pointers, strings as BSTR, object parameters and results marked Struct as VARIANT, and
 * System.Array as SAFEARRAY. Methods carry DispIds in the 0x6003 range and properties in the
 * 0x6803 range; a getter and its setter share one DispId. Because no InterfaceType attribute is
 * given, the interface defaults to dual, so member order must match the COM object's vtable
 * layout.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the IID the COM object answers to; casting an object that does not
    /// implement it throws InvalidCastException. Adding, removing or reordering members shifts
    /// vtable slots and sends calls to the wrong native method, so the declaration order is part of
    /// the contract.
    /// </summary>
    [ComImport]
    [TypeLibType((short) 0x10)]
    [Guid("A1D9A637-AE09-40E6-AFBB-FCE2ADA0F771")]
    public interface CInterface___v3
    {
        /// <summary>
        /// Both arguments are in/out IDispatch references, so the caller must pass variables, and
        /// the callee may replace either reference before returning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// Each Create method returns a native interface pointer that the runtime wraps in a
        /// runtime callable wrapper typed as the declared interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPMarca CreateCPMarca();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();
        /// <summary>
        /// Read-only property: only a getter is declared, so the COM side exposes no setter slot
        /// for it here.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The mode is passed by value as the enum's integer, the value as a VARIANT, and the
        /// VARIANT result comes back as a boxed object whose runtime type is decided by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ProgressBarCancelado();
        /// <summary>
        /// The default of false is compiled into each C# call site that omits bPodeDepurar; it is
        /// not read from the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In] bool bPodeDepurar = false);
        /// <summary>
        /// A null objNothing marshals as a null IDispatch pointer; since the parameter is by
        /// reference, the callee can still hand back a non-null object in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000A)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000B)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000C)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        /// <summary>
        /// sVersaoApp is in-only: the managed string is copied into a BSTR for the call and no
        /// changes come back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000D)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000E)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000F)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// All nine parameters are by reference, so whatever the callee writes into them comes back
        /// in the caller's variables; Optional only marks them as omittable in metadata. The bool
        /// result is returned directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        /// <summary>
        /// Only sUF declares an explicit default, the empty string; the other optional parameters
        /// carry no DefaultParameterValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);
        [DispId(0x68030018)]
        object pMDI { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030018)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// For oParent and oPRListPriForm, IDispatchConstant makes the default a DispatchWrapper
        /// around null, so omitting them sends a null IDispatch rather than an empty VARIANT;
        /// bMODAL and bDepurando default to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001C)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, Optional, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch)] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, Optional, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch)] ref object oPRListPriForm);
        /// <summary>
        /// Returns a VARIANT converted to a boxed object; callers must check its runtime type
        /// before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        /// <summary>
        /// Read-write property: both accessors use the same DispId, and the setter's value is
        /// in-only.
        /// </summary>
        [DispId(0x6803001D)]
        bool DepurarandoJanelas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001D)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001D)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030022)]
        void FecharJanelas();
        /// <summary>
        /// Unlike pMDI and pMenu, which come back as untyped IDispatch objects, this getter returns
        /// a typed interface.
        /// </summary>
        [DispId(0x68030024)]
        CRelatorios pRelatorios { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030023)]
        object pMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] [param: In] set; }
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [param: In] set; }
        /// <summary>
        /// All four Combo methods default IDQtdItens to the same string, so calls that omit it name
        /// the same identifier in every case.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// The list travels as a SAFEARRAY by reference, so the callee may replace the caller's
        /// array with a new one of a different length; the caller's variable must hold an Array or
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// Same nine by-reference parameters as SelectionaLogradouro plus a trailing in-only bool
        /// that defaults to false; its own DispId and vtable slot keep both methods callable side
        /// by side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio, [In] bool bPreConsulta = false);
        /// <summary>
        /// The count comes back as a 16-bit short, so values above 32767 cannot be represented.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003D)]
        short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// iQtd is a short for the same reason; a caller converting from int must cast explicitly
        /// and keep it within range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        [DispId(0x6803004B)]
        bool ForcarBotoesItensMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004B)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004B)] [param: In] set; }
        [DispId(0x6803004A)]
        bool NaoAutoOcultarPainelCriterios { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004A)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004A)] [param: In] set; }
        /// <summary>
        /// enTpDoc crosses as the enum's integer value, sDoc as an in-only BSTR, and oControle as
        /// an in/out IDispatch the callee may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004E)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        /// <summary>
        /// sCliente is required and in-only, while sSetor and sDescricao are optional by-reference
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The minimum width and height are VARIANTs, so any boxed numeric or other type is passed
        /// through and the callee decides how to interpret it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        /// <summary>
        /// Last declared member, so it holds the final slot of the vtable; new members must be
        /// added after it to keep earlier slots unchanged.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030063)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030063)] [param: In] set; }
    }
}
