/*
 * Declares a hidden COM interface through which managed code reads and writes fields of an
 * external component and calls its lookup and selection methods. Every accessor and method is an
 * InternalCall with no managed body, so each call crosses into the component through the
 * runtime-callable wrapper. Strings travel as BSTRs, numbers as 16-bit, 32-bit or 8-bit integers,
 * and the lookup arguments as VARIANTs. The interface is the whole contract: the component expects
 * the member order, signatures and DispIds exactly as declared, and changing any of them breaks
 * early-bound or late-bound calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// ComImport with this Guid means instances come from casting a COM object to this type, which
    /// makes the runtime QueryInterface for that IID. With no InterfaceType attribute the runtime
    /// treats the interface as dual, so calls go through vtable slots taken from declaration order.
    /// Inserting, removing or reordering any member or accessor shifts every later slot. FHidden
    /// only marks the interface hidden in type-library browsing and does not affect calls.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("77753E2D-B560-11D9-BF65-0040A7040867")]
    public interface CPVeiculo___v5
    {
        /// <summary>
        /// The property attribute and both accessor attributes carry the same DISPID, because
        /// IDispatch reaches a property's get and set through one DISPID and tells them apart by
        /// invoke kind; changing one value without the others splits the property.
        /// </summary>
        [DispId(1073938434)]
        string Aviso
        {
            // The marshaler copies the returned BSTR into a managed string and frees the BSTR, so
            // the caller owns only the managed copy.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938434)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // [In] makes the value travel one way: the component receives a BSTR built from the
            // managed string, and a null string goes across as a null BSTR.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938434)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Declared as short, so only values from -32768 to 32767 can cross; nothing on the managed
        /// side checks the range before the value reaches the component.
        /// </summary>
        [DispId(1073938435)]
        short IndConsBIN
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938435)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938435)]
            [param: In]
            set;
        }

        /// <summary>
        /// A bool in a COM interface marshals as VARIANT_BOOL, so true crosses as -1 and false as
        /// 0.
        /// </summary>
        [DispId(1073938436)]
        bool IndFurtado
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938436)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938436)]
            [param: In]
            set;
        }

        /// <summary>
        /// Read and written as a BSTR under its own DISPID; the value is whatever text the
        /// component holds, with no formatting applied on the managed side.
        /// </summary>
        [DispId(1073938437)]
        string UFplaca
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938438)]
        string Placa
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Although the name mentions numbers, the member is a BSTR string, so no numeric parsing
        /// or conversion happens in the marshaler.
        /// </summary>
        [DispId(1073938439)]
        string PlacaEmNumeros
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938439)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938439)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938440)]
        string Chassi
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938440)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938440)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938441)]
        string RENAVAM
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938441)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938441)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A 16-bit code. It is an independent member with its own DISPID, separate from the
        /// DescrSitVeiculo string declared further down.
        /// </summary>
        [DispId(1073938442)]
        short CodSitVeic
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            [param: In]
            set;
        }

        [DispId(1073938443)]
        string Motor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938443)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938443)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This member is a 32-bit int while most neighbouring codes are short; the C# type must
        /// match the component's parameter size, or the vtable call passes the wrong width.
        /// </summary>
        [DispId(1073938444)]
        int CodMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938444)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938444)]
            [param: In]
            set;
        }

        [DispId(1073938445)]
        short CodTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938445)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938445)]
            [param: In]
            set;
        }

        /// <summary>
        /// The lower-case name is kept as declared; vtable calls depend on slot position rather
        /// than on the name.
        /// </summary>
        [DispId(1073938446)]
        int codMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938446)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938446)]
            [param: In]
            set;
        }

        [DispId(1073938447)]
        short CodEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938447)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938447)]
            [param: In]
            set;
        }

        [DispId(1073938448)]
        short CodCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938448)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938448)]
            [param: In]
            set;
        }

        [DispId(1073938449)]
        short CodCor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938449)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938449)]
            [param: In]
            set;
        }

        [DispId(1073938450)]
        short CodCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938450)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938450)]
            [param: In]
            set;
        }

        [DispId(1073938451)]
        short CodProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938451)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938451)]
            [param: In]
            set;
        }

        /// <summary>
        /// A 16-bit value: a four-digit number such as 1999 fits, as does any value up to 32767.
        /// </summary>
        [DispId(1073938452)]
        short AnoFabricacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938452)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938452)]
            [param: In]
            set;
        }

        [DispId(1073938453)]
        short AnoModelo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938453)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938453)]
            [param: In]
            set;
        }

        [DispId(1073938454)]
        string Potencia
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938454)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938454)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938455)]
        short Cilindradas
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938455)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938455)]
            [param: In]
            set;
        }

        /// <summary>
        /// Kept as a BSTR string rather than a number, so whatever text the component stores passes
        /// through unchanged.
        /// </summary>
        [DispId(1073938456)]
        string CMT
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938456)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938456)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938457)]
        string PBT
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938457)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938457)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938458)]
        string CapCarga
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938458)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938458)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938459)]
        string Lotacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938459)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938459)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938460)]
        string SAMDultAtualizacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938460)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938460)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A 16-bit code stored alongside the string PropCPFCNPJ; the two are separate members with
        /// separate DISPIDs.
        /// </summary>
        [DispId(1073938461)]
        short PropFisJur
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938461)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938461)]
            [param: In]
            set;
        }

        [DispId(1073938462)]
        string PropCPFCNPJ
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938462)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938462)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938463)]
        string PropNome
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938463)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938463)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938464)]
        string PropEndereco
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938464)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938464)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938465)]
        string PropMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938465)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938465)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938466)]
        int PropCodMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938466)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938466)]
            [param: In]
            set;
        }

        [DispId(1073938467)]
        string PropCEP
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938467)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938467)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938468)]
        string PropUF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938468)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938468)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938469)]
        string DescrMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938469)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938469)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938470)]
        string DescrProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938470)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938470)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938471)]
        string DescrEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938471)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938471)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938472)]
        string DescrTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938472)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938472)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938473)]
        string DescrCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938473)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938473)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938474)]
        string DescrCor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938474)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938474)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938475)]
        string DescrCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938475)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938475)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938476)]
        string DescrSitVeiculo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938476)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938476)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938477)]
        string DescrMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938477)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938477)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This flag is settable from managed code like the other boolean properties, and crosses
        /// as VARIANT_BOOL.
        /// </summary>
        [DispId(1073938478)]
        bool VeiculoCadastrado
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938478)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938478)]
            [param: In]
            set;
        }

        /// <summary>
        /// Get-only: the interface declares no setter, so assigning it does not compile. Adding a
        /// setter would add a vtable slot and shift every later member.
        /// </summary>
        [DispId(1745027074)]
        bool IndUsuarioComPrivilegio
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
        }

        /// <summary>
        /// Failed HRESULTs are not returned here: without PreserveSig the runtime turns them into
        /// exceptions such as COMException, so callers see either a bool result or a thrown
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        bool Selecionar(
            [In] bool bAceitarVeiculoNaoExistente);

        /// <summary>
        /// Takes no arguments and returns nothing; any error HRESULT from the component surfaces as
        /// a thrown exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void Limpa();

        /// <summary>
        /// A read-only 16-bit count. A loop that reads it should use a short or int counter and
        /// pass each index to the ItemLista indexer as a short.
        /// </summary>
        [DispId(1745027082)]
        short QtdItensLista
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027082)]
            get;
        }

        /// <summary>
        /// IndexerName makes the metadata name ItemLista instead of the default Item, while C#
        /// callers still write obj[i]. The short parameter limits indices to -32768..32767; the
        /// valid range and whether counting starts at zero or one are decided by the component.
        /// </summary>
        [IndexerName("ItemLista")]
        [DispId(1745027081)]
        CPVeiculo this[
            [In] short iIndice
        ]
        {
            // The returned interface pointer is wrapped in a runtime-callable wrapper typed as
            // CPVeiculo; callers needing deterministic release can pass it to
            // Marshal.ReleaseComObject.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Each argument is declared as object and marshaled as a VARIANT, so the runtime type of
        /// the boxed value picks the VARIANT type: a string becomes VT_BSTR, a short VT_I2, an int
        /// VT_I4, and null becomes VT_EMPTY. The component receives the argument in that form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        bool Localizar(
            [In, MarshalAs(UnmanagedType.Struct)] object vPlaca,
            [In, MarshalAs(UnmanagedType.Struct)] object vChassi,
            [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);

        /// <summary>
        /// Takes no arguments and returns a bool; any failure HRESULT from the component is thrown
        /// as an exception rather than returned as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        bool MostraTela();

        /// <summary>
        /// This property is declared after the methods, and that position fixes its vtable slot, so
        /// moving it up next to the other codes would change the layout.
        /// </summary>
        [DispId(1073938483)]
        short CodCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938483)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938483)]
            [param: In]
            set;
        }

        [DispId(1073938484)]
        string DescrCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938484)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938484)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A settable BSTR; the value passes to the component on set and comes back as a fresh
        /// managed string on each get.
        /// </summary>
        [DispId(1073938489)]
        string CaptionForm
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938489)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938489)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938490)]
        string CaptionBotao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938490)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938490)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A VARIANT_BOOL flag, readable and writable, with its own DISPID.
        /// </summary>
        [DispId(1073938491)]
        bool SemUF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938491)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938491)]
            [param: In]
            set;
        }

        /// <summary>
        /// Like CodTransBin and SeqTransBin below, this member is a BSTR string; the three are
        /// independent properties, each with its own DISPID.
        /// </summary>
        [DispId(1073938496)]
        string JulTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938496)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938496)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938497)]
        string CodTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938497)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938497)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938498)]
        string SeqTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938498)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938498)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A plain 32-bit integer. The marshaler passes the number as is and does not treat it as
        /// an address.
        /// </summary>
        [DispId(1073938503)]
        int Pointer
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938503)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938503)]
            [param: In]
            set;
        }

        /// <summary>
        /// Crosses as VARIANT_BOOL with its own DISPID.
        /// </summary>
        [DispId(1073938509)]
        bool IndPlacaEspecial
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938509)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938509)]
            [param: In]
            set;
        }

        /// <summary>
        /// A settable BSTR string read and written like the other string properties.
        /// </summary>
        [DispId(1073938510)]
        string PlacaQuente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938510)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938510)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Has the same three VARIANT arguments as Localizar plus a VARIANT_BOOL flag, but its own
        /// DISPID and vtable slot, so a call to Localizar never reaches this member or the reverse.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        bool Localizar2(
            [In, MarshalAs(UnmanagedType.Struct)] object vPlaca,
            [In, MarshalAs(UnmanagedType.Struct)] object vChassi,
            [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca,
            [In] bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// The second argument is passed by reference both ways: the caller's value goes in, and
        /// the component may overwrite it before returning. For example, a local set to true before
        /// the call can be false afterwards, so read it again after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        bool Selecionar2(
            [In] bool bAceitarVeiculoNaoExistente,
            [In, Out] ref bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// This flag and IndRestricaoJudicial below are separate VARIANT_BOOL properties, each
        /// readable and writable on its own.
        /// </summary>
        [DispId(1073938516)]
        bool IndRestricaoAdministrativa
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938516)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938516)]
            [param: In]
            set;
        }

        [DispId(1073938517)]
        bool IndRestricaoJudicial
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938517)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938517)]
            [param: In]
            set;
        }

        /// <summary>
        /// Takes five arguments: three VARIANTs built from the boxed objects as for Localizar, then
        /// two VARIANT_BOOL flags. Each flag argument is passed by value, so the component cannot
        /// change the caller's variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        bool Localizar3(
            [In, MarshalAs(UnmanagedType.Struct)] object vPlaca,
            [In, MarshalAs(UnmanagedType.Struct)] object vChassi,
            [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca,
            [In] bool bLocalizarPlacasEspeciais,
            [In] bool bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// The third argument is a ref object marshaled as a VARIANT, not a bool. Passing object v
        /// = true sends VT_BOOL; after return v holds whatever VARIANT the component wrote back,
        /// turned into a managed object, so check its type before casting. The second argument is
        /// an in/out VARIANT_BOOL, like in Selecionar2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        bool Selecionar3(
            [In] bool bAceitarVeiculoNaoExistente,
            [In, Out] ref bool bLocalizarPlacasEspeciais,
            [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// The only byte member: it marshals as an unsigned 8-bit value, so only 0 to 255 can
        /// cross.
        /// </summary>
        [DispId(1073938524)]
        byte PropTipoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938524)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938524)]
            [param: In]
            set;
        }

        /// <summary>
        /// A settable BSTR; a null string sent in reaches the component as a null BSTR.
        /// </summary>
        [DispId(1073938525)]
        string PropNroIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938525)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938525)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Read and written as a BSTR with its own DISPID, with no conversion on the managed side.
        /// </summary>
        [DispId(1073938526)]
        string PropOrgaoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938526)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938526)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The last member declared, so it holds the final vtable slot; new members added after it
        /// leave the existing slots unchanged.
        /// </summary>
        [DispId(1073938527)]
        string PropUfIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938527)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938527)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
