/*
 * Declares the COM-imported interface through which managed code calls a COM component, without
 * any managed implementation. Its members set the component up with host objects, create further
 * COM interfaces, open windows, run selection lookups, keep combo history, and expose flags as
 * read-write properties. Every member carries a DispId and the InternalCall flag, so each call
 * crosses into COM rather than running managed code. Arguments travel as IDispatch pointers, BSTR
 * strings, VARIANTs, SAFEARRAYs and plain integers, following each parameter's MarshalAs
 * attribute.
 */
namespace EvraRia {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// ComImport means the runtime only wraps an existing COM object, and casting to this interface
    /// succeeds only when that object answers a QueryInterface for the Guid below. With no
    /// InterfaceType attribute the interface is treated as dual, so slots are bound in declaration
    /// order: reordering, inserting or removing members misaligns every call after the change.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("E7A323F1-F7A2-437E-82E2-3F58196F5CE3")]
    [ComImport()]
    public interface CInterface___v8 {
        
        /// <summary>
        /// Both arguments are in/out IDispatch references, so callers must pass variables, and the
        /// callee may replace either reference before returning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020001)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// The result comes back as a COM interface pointer, which the runtime wraps so it can be
        /// used directly as the declared interface type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020004)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPMarca CreateCPMarca();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020005)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// The DispId appears on both the property and its getter, and the values must match for
        /// late-bound and early-bound access to reach the same member.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030000)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Both the value argument and the result are VARIANTs, so any boxed value can be passed in
        /// and the result must be unboxed or type-checked by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020007)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        
        /// <summary>
        /// In COM interop a bool return is marshaled as a VARIANT_BOOL by default, not as a 4-byte
        /// Win32 BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020008)]
        bool ProgressBarCancelado();
        
        /// <summary>
        /// The default of false for bPodeDepurar is compiled into each caller, so omitting it
        /// always sends false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020009)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In()] bool bPodeDepurar = false);
        
        /// <summary>
        /// The single IDispatch argument is passed by reference and the result is returned as a
        /// VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000A)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// The leading bJanelaMDIchild flag is repeated across the Carrega window methods as their
        /// first parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000B)]
        void CarregaJanelaAtualizacaoTabelas([In()] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000C)]
        void CarregaConsultaTabelaDominios([In()] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp crosses as a BSTR, and bForcaAbertura is a separate flag passed after it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000D)]
        void CarregaJanelaAlteracoesSistema([In()] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In()] bool bForcaAbertura);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000E)]
        void CarregaJanelaTabelaMunicipiosCEP([In()] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002000F)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In()] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020010)]
        void CarregaJanelaTabelaPaises([In()] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020011)]
        void CarregaJanelaTabelaLogradouros([In()] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020012)]
        void CarregaJanelaTabelaMarcasVeiculo([In()] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020013)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// All nine parameters are in/out by reference: values set by the caller go in, and the
        /// callee may overwrite them. String parameters marshal as BSTR and the int ones as 32-bit
        /// integers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020014)]
        bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        
        /// <summary>
        /// sUF also carries a DefaultParameterValue, which the other parameters of this method
        /// lack.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020015)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020016)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);
        
        /// <summary>
        /// Like the other selection methods, the result is a VARIANT_BOOL and the three in/out
        /// parameters may be rewritten by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020017)]
        bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);
        
        /// <summary>
        /// The getter hands back an IDispatch typed as object, so members on it can only be reached
        /// late-bound, for example through dynamic.
        /// </summary>
        [DispId(0x68030018)]
        object pMDI {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030018)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// bMODAL and bDepurando default to false. oParent and oPRListPriForm are optional in/out
        /// IDispatch references whose defaults are marked as IDispatch constants.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002001C)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oPRListPriForm);

        /// <summary>
        /// Returns a VARIANT, so the caller must check its runtime type before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020021)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        
        /// <summary>
        /// A read-write property whose getter and setter share one DispId. The setter's value
        /// argument is marked In only.
        /// </summary>
        [DispId(0x6803001D)]
        bool DepurarandoJanelas {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803001D)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803001D)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020022)]
        void FecharJanelas();
        
        /// <summary>
        /// Typed as CRelatorios, the same interface CreateCRelatorios returns, while pMenu below is
        /// exposed only as an untyped IDispatch.
        /// </summary>
        [DispId(0x68030024)]
        CRelatorios pRelatorios {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030024)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(0x68030023)]
        object pMenu {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030023)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020026)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();
        
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030027)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030027)]
            [param: In()]
            set;
        }
        
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030028)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030028)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The four Combo methods share the default IDQtdItens value "PRCombo", which the compiler
        /// inserts at each call site whenever the argument is omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020030)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// An Array passed by reference marshals as an in/out SAFEARRAY, so the callee can hand
        /// back a different array than the one supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out()] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// Takes the same nine in/out parameters as SelectionaLogradouro, plus a trailing
        /// bPreConsulta that defaults to false. It has its own DispId, so both methods remain
        /// callable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020035)]
        bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio, [In] bool bPreConsulta = false);
        
        /// <summary>
        /// The count is a 16-bit short here and in ComboSetaQtdItensHistorico, so values outside
        /// -32768 to 32767 cannot be passed or returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002003D)]
        short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002003E)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020048)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020049)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        
        [DispId(0x6803004B)]
        bool ForcarBotoesItensMenu {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803004B)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803004B)]
            [param: In()]
            set;
        }
        
        [DispId(0x6803004A)]
        bool NaoAutoOcultarPainelCriterios {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803004A)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803004A)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// enTpDoc is an enum and crosses as its underlying integer value, alongside a BSTR
        /// document string and an in/out IDispatch reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002004E)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short, and the bool result returns as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020059)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// The minimum width and height are VARIANTs, so any boxed numeric type can be supplied.
        /// The form is passed as an in/out IDispatch reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020062)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// As the last declared member, this property takes the final slot, and new members must be
        /// added after it to keep existing slot positions unchanged.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030063)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030063)]
            [param: In()]
            set;
        }
    }
}
