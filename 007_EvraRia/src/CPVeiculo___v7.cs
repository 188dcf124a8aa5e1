/*
 * Declares a hidden COM interface, bound by its GUID, through which managed code reads and writes
 * the fields of an unmanaged object and calls its lookup, selection, clearing and display methods.
 * Every member is implemented by the COM object rather than in managed code: the runtime routes
 * each call through the interface's vtable, marshalling strings as BSTR, bool as VARIANT_BOOL and
 * object parameters as VARIANT. Most properties are read-write pairs that use one DispId for both
 * get and set, and three members are read-only. Callers see outcomes only through bool returns,
 * values written back into ref parameters, and the properties and indexed list.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid means a cast of a COM object to this interface performs
    /// QueryInterface for that GUID and throws InvalidCastException if the object lacks it. With no
    /// InterfaceType attribute the interface is treated as dual, and managed calls go through the
    /// vtable in declaration order. Reordering, inserting or deleting a member therefore shifts
    /// every later slot, and calls would then land on the wrong native method. The FHidden flag
    /// only marks the interface as hidden in type library browsers.
    /// </summary>
    [ComImport, Guid("4243D508-33FC-41DE-BB79-8815EF457CF9"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CPVeiculo___v7
    {
        /// <summary>
        /// Every string property here is marshalled as BSTR in both directions. The getter's
        /// returned BSTR is turned into a managed string, and the setter sends a freshly allocated
        /// BSTR copy of the argument. A null string is passed as a null BSTR.
        /// </summary>
        [DispId(1073938434)]
        string Aviso { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938434)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938434)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// A short property is a signed 16-bit value, range -32768 to 32767. Assigning an int needs
        /// an explicit cast, which wraps in unchecked code: (short)40000 arrives as -25536.
        /// </summary>
        [DispId(1073938435)]
        short IndConsBIN { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938435)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938435)] [param: In] set; }

        /// <summary>
        /// Under COM interop a bool property travels as VARIANT_BOOL, so the native side sees true
        /// as -1 and false as 0. Any nonzero value coming back reads as true.
        /// </summary>
        [DispId(1073938436)]
        bool IndFurtado { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938436)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938436)] [param: In] set; }

        [DispId(1073938437)]
        string UFplaca { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938437)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938437)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938438)]
        string Placa { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938438)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938438)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938439)]
        string PlacaEmNumeros { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938439)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938439)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938440)]
        string Chassi { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938440)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938440)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938441)]
        string RENAVAM { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938441)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938441)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938442)]
        short CodSitVeic { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938442)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938442)] [param: In] set; }

        [DispId(1073938443)]
        string Motor { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938443)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938443)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// This code and codMarca are 32-bit ints, unlike most other codes, which are shorts.
        /// Narrowing either one into a short field elsewhere can wrap.
        /// </summary>
        [DispId(1073938444)]
        int CodMunicEmplac { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938444)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938444)] [param: In] set; }

        [DispId(1073938445)]
        short CodTipo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] [param: In] set; }

        /// <summary>
        /// The lowercase name matters only for late-bound lookups by name through IDispatch. Calls
        /// made through this interface bind by vtable slot, so the name does not affect which
        /// native method runs.
        /// </summary>
        [DispId(1073938446)]
        int codMarca { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] [param: In] set; }

        [DispId(1073938447)]
        short CodEspecie { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938447)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938447)] [param: In] set; }

        [DispId(1073938448)]
        short CodCarroceria { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938448)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938448)] [param: In] set; }

        [DispId(1073938449)]
        short CodCor { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938449)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938449)] [param: In] set; }

        [DispId(1073938450)]
        short CodCombustivel { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938450)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938450)] [param: In] set; }

        [DispId(1073938451)]
        short CodProcedencia { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938451)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938451)] [param: In] set; }

        [DispId(1073938452)]
        short AnoFabricacao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938452)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938452)] [param: In] set; }

        [DispId(1073938453)]
        short AnoModelo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938453)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938453)] [param: In] set; }

        [DispId(1073938454)]
        string Potencia { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938454)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938454)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938455)]
        short Cilindradas { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938455)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938455)] [param: In] set; }

        [DispId(1073938456)]
        string CMT { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938456)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938456)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938457)]
        string PBT { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938457)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938457)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938458)]
        string CapCarga { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938458)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938458)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938459)]
        string Lotacao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938459)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938459)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938460)]
        string SAMDultAtualizacao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938460)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938460)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Read and written as a 16-bit signed value like the other short properties. Nothing in
        /// this interface limits which values the native object accepts.
        /// </summary>
        [DispId(1073938461)]
        short PropFisJur { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938461)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938461)] [param: In] set; }

        [DispId(1073938462)]
        string PropCPFCNPJ { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938462)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938462)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938463)]
        string PropNome { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938463)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938463)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938464)]
        string PropEndereco { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938464)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938464)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938465)]
        string PropMunicipio { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938465)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938465)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938466)]
        int PropCodMunicipio { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938466)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938466)] [param: In] set; }

        [DispId(1073938467)]
        string PropCEP { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938467)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938467)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938468)]
        string PropUF { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938468)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938468)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938469)]
        string DescrMarca { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938469)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938469)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938470)]
        string DescrProcedencia { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938470)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938470)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938471)]
        string DescrEspecie { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938471)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938471)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938472)]
        string DescrTipo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938472)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938472)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938473)]
        string DescrCarroceria { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938473)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938473)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938474)]
        string DescrCor { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938474)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938474)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938475)]
        string DescrCombustivel { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938475)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938475)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938476)]
        string DescrSitVeiculo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938476)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938476)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938477)]
        string DescrMunicEmplac { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938477)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938477)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938478)]
        bool VeiculoCadastrado { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938478)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938478)] [param: In] set; }

        /// <summary>
        /// There is no setter, so assigning this property from managed code is a compile error. Its
        /// value can only change inside the COM object.
        /// </summary>
        [DispId(1745027074)]
        bool IndUsuarioComPrivilegio { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027074)] get; }

        /// <summary>
        /// The native method returns an HRESULT, and this bool is its retval. A failing HRESULT is
        /// raised in managed code as a COMException (or a mapped exception) rather than as a false
        /// return. The bool argument is input only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809348)]
        bool Selecionar([In] bool bAceitarVeiculoNaoExistente);
        /// <summary>
        /// Void in managed code, but still HRESULT-based, so a native failure surfaces as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809349)]
        void Limpa();

        /// <summary>
        /// Read-only and typed short, so the count it reports can never exceed 32767. That matches
        /// the short index taken by the indexer below.
        /// </summary>
        [DispId(1745027082)]
        short QtdItensLista { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027082)] get; }

        /// <summary>
        /// C# callers use this as this[i], while other .NET languages and reflection see it as
        /// ItemLista. The getter receives an interface pointer and wraps it as a CPVeiculo runtime
        /// callable wrapper, and no setter exists. The index is a short, so an int loop variable
        /// must be cast.
        /// </summary>
        [IndexerName("ItemLista"), DispId(1745027081)]
        CPVeiculo this[[In] short iIndice] { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027081)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Each object argument is marshalled as a VARIANT. A string becomes VT_BSTR, a boxed int
        /// becomes VT_I4, and null becomes an empty VARIANT. The managed signature enforces no
        /// type, so whatever the caller passes reaches the native method as is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809357)]
        bool Localizar([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);
        /// <summary>
        /// Takes no arguments and returns the native bool retval. Like every method here, a failure
        /// HRESULT arrives as an exception, not as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809358)]
        bool MostraTela();

        [DispId(1073938483)]
        short CodCategoria { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938483)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938483)] [param: In] set; }

        [DispId(1073938484)]
        string DescrCategoria { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938484)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938484)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Two plain BSTR properties that the caller can set before a call and read back
        /// afterwards. They follow the same marshalling as the other string members.
        /// </summary>
        [DispId(1073938489)]
        string CaptionForm { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938489)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938489)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938490)]
        string CaptionBotao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938490)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938490)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938491)]
        bool SemUF { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938491)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938491)] [param: In] set; }

        [DispId(1073938496)]
        string JulTransBin { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938496)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938496)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938497)]
        string CodTransBin { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938497)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938497)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938498)]
        string SeqTransBin { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938498)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938498)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Carries a 32-bit signed int in both directions, the same marshalling as the other int
        /// properties.
        /// </summary>
        [DispId(1073938503)]
        int Pointer { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938503)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938503)] [param: In] set; }

        [DispId(1073938509)]
        bool IndPlacaEspecial { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938509)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938509)] [param: In] set; }

        [DispId(1073938510)]
        string PlacaQuente { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938510)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938510)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Takes the same three VARIANT arguments as Localizar plus one trailing bool. It has its
        /// own vtable slot and DispId, so calling one of these methods never reaches the other's
        /// implementation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809365)]
        bool Localizar2([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// The ref bool is passed as a pointer to VARIANT_BOOL. The native method can overwrite it,
        /// and the new value is copied back into the caller's variable when the call returns. The
        /// caller must therefore pass an assignable local or field, not a literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809366)]
        bool Selecionar2([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais);

        [DispId(1073938516)]
        bool IndRestricaoAdministrativa { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938516)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938516)] [param: In] set; }

        [DispId(1073938517)]
        bool IndRestricaoJudicial { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938517)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938517)] [param: In] set; }

        /// <summary>
        /// Extends Localizar2's argument list with one more trailing bool. The three leading
        /// arguments are still untyped VARIANTs, and both flags are input only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809374)]
        bool Localizar3([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais, [In] bool bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// Unlike the ref bool before it, the third argument is a ref object marshalled as a
        /// VARIANT in both directions. The caller must pass an object variable. After return it
        /// holds whatever VARIANT type the callee left there, so its runtime type should be checked
        /// before unboxing. A caller that passes null sends an empty VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        bool Selecionar3([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// A byte property is unsigned 8-bit, range 0 to 255. An unchecked cast wraps, so (byte)256
        /// sends 0 and (byte)300 sends 44.
        /// </summary>
        [DispId(1073938524)]
        byte PropTipoIdent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938524)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938524)] [param: In] set; }

        [DispId(1073938525)]
        string PropNroIdent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938525)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938525)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1073938526)]
        string PropOrgaoIdent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938526)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938526)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// As the last member, this property occupies the final vtable slot. A member declared
        /// after it gets a new slot, while every earlier slot keeps its position.
        /// </summary>
        [DispId(1073938527)]
        string PropUfIdent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938527)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938527)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }
}
