/*
 * Wraps a COM class so .NET code can call it, and contains no managed logic of its own. Creating a
 * GDDtrataBDClass creates the COM object from the CLSID in the Guid attribute. Every method is
 * extern with no managed body, so each call is passed straight to that COM object. Values cross
 * the boundary only as the MarshalAs attributes say: strings as BSTRs, object parameters as
 * VARIANTs or IDispatch pointers, arrays as SAFEARRAYs, and interface returns as managed wrappers.
 * The class has no fields, so it keeps no state between calls.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes `new` create the COM object from its CLSID. ClassInterface
    /// None means no class interface is generated, so the members are reached only through the
    /// implemented interfaces. ComSourceInterfaces names the event source interface in a list
    /// separated by nulls and ended by a double null.
    /// </summary>
    [ComImport, Guid("997214CF-23BD-11D7-ADEA-0040A70482AC"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("ObveTra.__GDDtrataBD\0\0")]
    public class GDDtrataBDClass : _GDDtrataBD, GDDtrataBD, __GDDtrataBD_Event
    {
        /// <summary>
        /// Runtime InternalCall on an extern member means the runtime forwards the call to COM.
        /// Each DispId must match the member's id in the COM type library, because late-bound
        /// IDispatch callers pick the member by that number. Parameters marked UnmanagedType.Struct
        /// travel as VARIANTs, so a boxed number, a string or null can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030012)]
        public virtual extern void FechaBanco([In] short TipoBanco, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        /// <summary>
        /// objBanco goes in and comes back out as an IDispatch pointer. After the call the caller's
        /// variable holds whatever object the COM side left in it, which may not be the one that
        /// was passed.
        /// </summary>
        [DispId(0x60030013)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FechaBancoObj([In] short TipoBanco, [MarshalAs(UnmanagedType.IDispatch), In, Out] ref object objBanco);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030014)]
        public virtual extern void FechaBancoStr([In, MarshalAs(UnmanagedType.BStr)] string sCaminho);
        [DispId(0x60030015)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GravaPathMDB([In] short TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string Caminho, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        /// <summary>
        /// CaminhoDefault has a C# default, so callers may leave it off. The string returned from
        /// COM is converted from a BSTR, and the COM side frees nothing the caller must release.
        /// </summary>
        [DispId(0x60030016)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string LePathMDB([In] short TipoBanco, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente, [In, MarshalAs(UnmanagedType.BStr)] string CaminhoDefault = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030017)]
        public virtual extern void SetaInfoAmbienteAutoCompactacao([MarshalAs(UnmanagedType.Struct), In] object Ambiente);
        /// <summary>
        /// short parameters are 16-bit, so an int such as a day count must be cast and must fit in
        /// -32768..32767 before it can be passed.
        /// </summary>
        [DispId(0x60030018)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GravaNroDiasAutoCompactacao([In] short TipoBanco, [In] short iNroDias, [MarshalAs(UnmanagedType.Struct), In] object iAmbiente);
        [DispId(0x60030019)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short LeNroDiasAutoCompactacao([In] short TipoBanco, [MarshalAs(UnmanagedType.Struct), In] object Ambiente);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003001c)]
        public virtual extern bool ExisteTabela([In, MarshalAs(UnmanagedType.Struct)] object sTabela, [In, MarshalAs(UnmanagedType.IDispatch)] object oMDB);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003001d)]
        public virtual extern bool ExisteCampo([In, MarshalAs(UnmanagedType.Struct)] object sCampo, [In, MarshalAs(UnmanagedType.Struct)] object sTabela, [MarshalAs(UnmanagedType.IDispatch), In] object MDB);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003001e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string MontaPathBackup([In] short TipoBanco);
        /// <summary>
        /// vDateTime is Optional with no default value. If it is omitted, Type.Missing is sent, and
        /// COM receives it as a missing-parameter VARIANT rather than as null. The result comes
        /// back as a VARIANT, so check its runtime type before casting.
        /// </summary>
        [DispId(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object MontaNomeArqBackup([In] short iAmb, [In] short vTipoCopia, [Optional, MarshalAs(UnmanagedType.Struct), In] object vDateTime);
        /// <summary>
        /// In COM interop, bool parameters and returns are marshaled as VARIANT_BOOL, where true is
        /// -1. The C# default lets callers omit bCompactaBanco, in which case false is sent.
        /// </summary>
        [DispId(0x60030020)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void EfetuaBackup([In] short iTipoBanco, [In] short iAmbiente, [In, MarshalAs(UnmanagedType.BStr)] string sBancoAtual, [In] short vTipoCopia, [In] bool bCompactaBanco = false);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030021)]
        public virtual extern string LePathBackups();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030022)]
        public virtual extern void GravaPathBackups([In, MarshalAs(UnmanagedType.BStr)] string sPath);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030023)]
        public virtual extern bool LeOptAutoBackup();
        /// <summary>
        /// The result is a VARIANT unpacked into object, so its runtime type depends on what the
        /// COM side stored and should be checked before casting.
        /// </summary>
        [DispId(0x60030024)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object GravaOptAutoBackup([In] bool bValor);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030025)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string DescrTipoBanco([In] short TipoBanco);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030031)]
        public virtual extern void InicializaInfoSistema([MarshalAs(UnmanagedType.BStr), In] string sModuloID, [In] short iVersaoModulo);
        /// <summary>
        /// The SAFEARRAY is built as records of tpSistemasGDD, so every element must be that
        /// struct. Because the parameter is ref, the caller's variable is replaced by the array
        /// that the COM side returns.
        /// </summary>
        [DispId(0x60030032)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AtualizaTodasTabelas([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref Array vModulosID);
        /// <summary>
        /// Optional with DefaultParameterValue lets C# callers omit iVerModuloTab and
        /// bForcaAtualizacaoTotal, in which case -1 and false are sent. The two trailing object
        /// parameters have no default and arrive as missing VARIANTs when omitted.
        /// </summary>
        [DispId(0x60030033)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool AtualizaUmaTabela([MarshalAs(UnmanagedType.BStr), In] string sCodTabela, [In, Optional, DefaultParameterValue((short) -1)] short iVerModuloTab, [In, Optional, DefaultParameterValue(false)] bool bForcaAtualizacaoTotal, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vModuloID, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030034)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string PathPadraoBancosDados();
        /// <summary>
        /// The enum argument is passed as its underlying integer value. The returned interface
        /// pointer is wrapped as PRDataBase, and a null pointer comes back as null.
        /// </summary>
        [DispId(0x60030035)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern PRDataBase AbrePRBanco([In] enTipoMDB TipoBanco);
        /// <summary>
        /// The Create methods return COM interface pointers wrapped in managed types. The
        /// underlying objects are reference counted and are released when the wrapper is collected
        /// or passed to Marshal.ReleaseComObject.
        /// </summary>
        [DispId(0x60030036)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CEndereco CreateCEndereco();
        [DispId(0x60030037)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CFisJur CreateCFisJur();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030038)]
        public virtual extern CVeiGen CreateCVeiGen();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030039)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string DescrDominio([MarshalAs(UnmanagedType.BStr), In] string sCodTabela, [MarshalAs(UnmanagedType.Struct), In] object vDominio);
        /// <summary>
        /// oCombo is marshaled as an IDispatch pointer in both directions, so the object passed
        /// must support IDispatch. Both booleans are sent as true when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003a)]
        public virtual extern void MontaComboDominio([MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oCombo, [In, MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] bool bCodigoComDescricao = true, [In] bool bLinhaEmBranco = true);
        /// <summary>
        /// sArrayMDBs is passed by reference, so the COM side can replace the caller's array. The
        /// VARIANT return is separate from that array.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003003b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object RetornaArrayMDBsAbertos([In, Out] ref Array sArrayMDBs);
        /// <summary>
        /// The result is a bare IDispatch object with no static type, so its members can only be
        /// reached late-bound, for example through dynamic or reflection.
        /// </summary>
        [DispId(0x6003004a)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object AbreBancoStr([In] short TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string sCaminho);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030065)]
        public virtual extern void ConsultaBancosEmUso();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030081)]
        public virtual extern void InicializaInfoSistemaSecundario([In, MarshalAs(UnmanagedType.BStr)] string sModuloIDSecundario, [In] short iVerModuloSecundario);
        /// <summary>
        /// cTabelas is a VBA Collection marshaled as an interface pointer both ways, so items the
        /// COM side adds are visible to the caller afterwards. AtualizaListaTabelas takes the same
        /// Collection type. The trailing VARIANT parameters arrive as missing when omitted, and
        /// iVerModuloTab defaults to -1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003009e)]
        public virtual extern void MontaListaTabelas([In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [MarshalAs(UnmanagedType.BStr), In] string sCodTabela, [Optional, In, DefaultParameterValue((short) -1)] short iVerModuloTab, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vModuloID, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003009f)]
        public virtual extern bool AtualizaListaTabelas([In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [In] bool bForcaAtualizacaoTotal = false);
        /// <summary>
        /// When omitted, bDesprezarErros is sent as true and iWorkSpace as 0. The enum value is
        /// passed as its integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300aa)]
        public virtual extern void ExecTrans([In] enDAOTransaction iEtapaTrans, [In] bool bDesprezarErros = true, [In] short iWorkSpace = 0);
        /// <summary>
        /// Tipo, Opcoes and LockEdit have no defaults, so each one that is left out reaches COM as
        /// a missing VARIANT, not as zero or null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300bd)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PRRecordSet AbrePRRecordSet([In] enTipoMDB TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string Comando, [MarshalAs(UnmanagedType.Struct), In, Optional] object Tipo, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Opcoes, [MarshalAs(UnmanagedType.Struct), In, Optional] object LockEdit);
        /// <summary>
        /// This takes the same trailing optional VARIANTs as AbrePRRecordSet, but the source is
        /// chosen by the sCaminhoBanco string instead of the enum.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x600300be)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern PRRecordSet AbrePRRecordSetStr([MarshalAs(UnmanagedType.BStr), In] string sCaminhoBanco, [MarshalAs(UnmanagedType.BStr), In] string Comando, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Tipo, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Opcoes, [MarshalAs(UnmanagedType.Struct), In, Optional] object LockEdit);
        [DispId(0x600300dc)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern CSitGen CreateCSitGen();
        [DispId(0x600300fb)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void InicializaInfoModuloAuxiliar([MarshalAs(UnmanagedType.BStr), In] string sModuloID, [In] short iVerModulo);
        /// <summary>
        /// oInterface is passed by reference as IDispatch, so the COM side may replace the caller's
        /// object, and the caller should read the variable again after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003011d)]
        public virtual extern void SetaObjInterface([MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oInterface);
    }
}
