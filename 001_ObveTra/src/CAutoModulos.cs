namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of CAutoModulos, the host of the add-on modules (CSysCom.pAutoModulos),
    /// with the members its callers use. No type library of it is in the tree, so the GUID and the
    /// DispIds are given here.
    /// </summary>
    [ComImport, Guid("AE37C505-11AC-4DBF-B6F7-2FB93D859613"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CAutoModulos
    {
        /// <summary>
        /// Registers a module under its name, with the ProgId of its Geral class and the
        /// application that loads it.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void RegistraAM([In, MarshalAs(UnmanagedType.BStr)] string sNomeAM, [In, MarshalAs(UnmanagedType.BStr)] string sProgId, [In, MarshalAs(UnmanagedType.BStr)] string sApp);

        /// <summary>
        /// Creates each registered module and hands it the same objects as CGeralPRA.Parametros
        /// takes, the application, and the interface object.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        void Carregar2([In, MarshalAs(UnmanagedType.IDispatch)] object oFormMDI, [In, MarshalAs(UnmanagedType.IDispatch)] object oMenuDestino, [In, MarshalAs(UnmanagedType.IDispatch)] object oRelatorios, [In, MarshalAs(UnmanagedType.IDispatch)] object oAjuda, [In, MarshalAs(UnmanagedType.IDispatch)] object oAppEXE, [In, MarshalAs(UnmanagedType.IDispatch)] object oInterface);

        /// <summary>
        /// The loaded module registered under the name, as its Geral object.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PegaAutoModulo([In, MarshalAs(UnmanagedType.BStr)] string sNomeAM);

        /// <summary>
        /// Hands the menu item to the loaded modules until one takes it.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void ClickMenu([In, MarshalAs(UnmanagedType.BStr)] string sTool);

        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void AppPossuiJanelaEnviaRecebe([In] bool bPossui);

        /// <summary>
        /// Fills the array with the systems of the loaded modules, for
        /// GDDtrataBD.AtualizaTodasTabelas.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void RetornaSistemas([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(tpSistemasGDD))] ref Array vSistemas);

        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void Descarregar();

        /// <summary>
        /// Hands the CSysCom on to the loaded modules.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        void PassaCSysCom();

        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void MontaEstruturaMenus([In, MarshalAs(UnmanagedType.BStr)] string sTool, [In, MarshalAs(UnmanagedType.BStr)] string sApp, [In] bool bRemover);

        [DispId(0x68030000)]
        CSysCom pSysCom { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x68030001)]
        object pInterface { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }

    [ComImport, Guid("AE37C505-11AC-4DBF-B6F7-2FB93D859613")]
    public interface CAutoModulos : _CAutoModulos
    {
    }
}
