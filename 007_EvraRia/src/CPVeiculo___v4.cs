/*
 * Declares how managed code talks to an external COM object: many read-write properties, a few
 * read-only ones, an indexed list, and boolean-returning lookup and selection methods that come in
 * numbered variants. Every member is an InternalCall stub with no managed body, so each call the
 * runtime forwards to the COM object is marshaled across COM. Strings travel as BSTRs, flags as
 * VARIANT_BOOLs, numbers as 16-bit, 32-bit or 8-bit integers, and untyped arguments as VARIANTs.
 * No state is kept on the managed side, because every getter reads from the COM object and every
 * setter writes to it. Member order and DispIds have to stay aligned with the COM object's own
 * layout.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.Expando;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// ComImport with this Guid makes the runtime ask the COM object for this interface ID when a
    /// reference is cast to the interface. Type library flag 0x10 is the hidden flag. With no
    /// InterfaceType attribute, the interface is treated as dual, so early-bound calls go through
    /// vtable slots in declaration order. Inserting, removing or reordering members shifts those
    /// slots and makes calls land on the wrong server method. The DispIds are what late-bound
    /// IDispatch callers use, and they must match the server's own IDs.
    /// </summary>
    [ComImport, Guid("777C59A9-1A7E-4CFF-8CD7-B39C5EFD7DC4"), TypeLibType((short) 0x10)]
    public interface CPVeiculo___v4
    {
        /// <summary>
        /// Strings are marshaled as BSTR in both directions. The getter returns a new managed
        /// string built from the BSTR the server hands back, and the setter passes the value in as
        /// a BSTR marked In, so the server gets no way to write back through that argument. Every
        /// string property in this interface uses this same getter and setter shape.
        /// </summary>
        [DispId(1073938434)]
        string Aviso { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938434)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938434)] set; }
        /// <summary>
        /// A short is marshaled as a 16-bit signed integer (I2), so only -32768 to 32767 can be
        /// stored. A caller converting from int must check the range first: in an unchecked
        /// context, (short)40000 silently becomes 40000 - 65536 = -25536 before it reaches the
        /// server.
        /// </summary>
        [DispId(1073938435)]
        short IndConsBIN { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938435)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938435)] set; }
        /// <summary>
        /// A bool marshaled as VariantBool crosses COM as a 16-bit VARIANT_BOOL, where true is sent
        /// as -1 and false as 0. It is not a 32-bit Win32 BOOL, so the MarshalAs on the setter
        /// parameter must stay as it is.
        /// </summary>
        [DispId(1073938436)]
        bool IndFurtado { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938436)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938436)] set; }
        [DispId(1073938437)]
        string UFplaca { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938437)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938437)] set; }
        /// <summary>
        /// Placa and PlacaEmNumeros are two separate BSTR properties with their own DispIds and
        /// slots. Nothing in this declaration links their values, and any relation between them is
        /// kept inside the COM object.
        /// </summary>
        [DispId(1073938438)]
        string Placa { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938438)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938438)] set; }
        [DispId(1073938439)]
        string PlacaEmNumeros { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938439)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938439)] set; }
        /// <summary>
        /// The string is passed through untouched. No length or format check happens on the managed
        /// side, so whatever the caller assigns reaches the server as is.
        /// </summary>
        [DispId(1073938440)]
        string Chassi { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938440)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938440)] set; }
        [DispId(1073938441)]
        string RENAVAM { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938441)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938441)] set; }
        /// <summary>
        /// This is another 16-bit code. Its range limit is the same as every short property: values
        /// past 32767 wrap if they are cast without a check.
        /// </summary>
        [DispId(1073938442)]
        short CodSitVeic { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938442)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938442)] set; }
        [DispId(1073938443)]
        string Motor { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938443)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938443)] set; }
        /// <summary>
        /// Unlike the short codes around it, this one is a 32-bit I4. Values up to 2147483647 fit,
        /// and narrowing it into a short field elsewhere would need a range check.
        /// </summary>
        [DispId(1073938444)]
        int CodMunicEmplac { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938444)] get; [param: In, MarshalAs(UnmanagedType.I4)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938444)] set; }
        [DispId(1073938445)]
        short CodTipo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938445)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938445)] set; }
        /// <summary>
        /// For vtable and DispId calls, only the slot position and the DispId matter, not the C#
        /// identifier. Renaming a member here, or changing its casing, does not change which server
        /// method an early-bound call reaches.
        /// </summary>
        [DispId(1073938446)]
        int codMarca { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938446)] get; [param: In, MarshalAs(UnmanagedType.I4)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938446)] set; }
        [DispId(1073938447)]
        short CodEspecie { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938447)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938447)] set; }
        /// <summary>
        /// Each short code property is an independent get/set pair. Setting one code does not touch
        /// any other property from the managed side.
        /// </summary>
        [DispId(1073938448)]
        short CodCarroceria { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938448)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938448)] set; }
        [DispId(1073938449)]
        short CodCor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938449)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938449)] set; }
        /// <summary>
        /// Like the other codes, this value goes straight to the server. Any check that a code is
        /// valid happens, if at all, inside the COM object.
        /// </summary>
        [DispId(1073938450)]
        short CodCombustivel { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938450)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938450)] set; }
        [DispId(1073938451)]
        short CodProcedencia { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938451)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938451)] set; }
        /// <summary>
        /// A four-digit year up to 9999 fits in a 16-bit short, so AnoFabricacao and AnoModelo can
        /// carry full years without overflow. Negative values are not rejected by the marshaler.
        /// </summary>
        [DispId(1073938452)]
        short AnoFabricacao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938452)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938452)] set; }
        [DispId(1073938453)]
        short AnoModelo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938453)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938453)] set; }
        /// <summary>
        /// Potencia, CMT, PBT, CapCarga and Lotacao are declared as BSTR text rather than numeric
        /// types. Any arithmetic on them has to parse the returned string on the managed side, and
        /// it must handle empty or non-numeric text.
        /// </summary>
        [DispId(1073938454)]
        string Potencia { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938454)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938454)] set; }
        [DispId(1073938455)]
        short Cilindradas { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938455)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938455)] set; }
        /// <summary>
        /// This member has the same BSTR get/set shape as its neighbours. Its DispId is one higher
        /// than the previous member's, and the DispIds keep rising in declaration order through
        /// this stretch.
        /// </summary>
        [DispId(1073938456)]
        string CMT { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938456)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938456)] set; }
        [DispId(1073938457)]
        string PBT { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938457)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938457)] set; }
        /// <summary>
        /// Reading this property returns a new managed string built from the BSTR the server
        /// returns. Changing the returned string does not change the COM object; only the setter
        /// does.
        /// </summary>
        [DispId(1073938458)]
        string CapCarga { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938458)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938458)] set; }
        [DispId(1073938459)]
        string Lotacao { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938459)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938459)] set; }
        /// <summary>
        /// This value is carried as plain text, not as a DateTime or other typed value. Any
        /// interpretation is left to the caller.
        /// </summary>
        [DispId(1073938460)]
        string SAMDultAtualizacao { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938460)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938460)] set; }
        /// <summary>
        /// This is a 16-bit code with the usual I2 range. It sits next to a separate string
        /// identifier property, and the two are set independently.
        /// </summary>
        [DispId(1073938461)]
        short PropFisJur { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938461)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938461)] set; }
        /// <summary>
        /// The identifier is a string, so any leading zeros in it survive the round trip. A numeric
        /// type would drop them.
        /// </summary>
        [DispId(1073938462)]
        string PropCPFCNPJ { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938462)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938462)] set; }
        [DispId(1073938463)]
        string PropNome { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938463)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938463)] set; }
        /// <summary>
        /// Each Prop-prefixed text field is its own BSTR property. Setting one field does not clear
        /// or change the others from the managed side.
        /// </summary>
        [DispId(1073938464)]
        string PropEndereco { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938464)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938464)] set; }
        [DispId(1073938465)]
        string PropMunicipio { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938465)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938465)] set; }
        /// <summary>
        /// This municipality code is a 32-bit I4, while its companion text is a separate BSTR
        /// property. Keeping the code and the text consistent is up to whoever sets them.
        /// </summary>
        [DispId(1073938466)]
        int PropCodMunicipio { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938466)] get; [param: In, MarshalAs(UnmanagedType.I4)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938466)] set; }
        [DispId(1073938467)]
        string PropCEP { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938467)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938467)] set; }
        /// <summary>
        /// The value is sent as a BSTR of any length, because neither the property nor the
        /// MarshalAs limits it to a fixed size.
        /// </summary>
        [DispId(1073938468)]
        string PropUF { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938468)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938468)] set; }
        /// <summary>
        /// The Descr-prefixed properties are independent BSTR get/set pairs, not values computed
        /// from the matching Cod properties on the managed side. Assigning a code here does not
        /// update a Descr value.
        /// </summary>
        [DispId(1073938469)]
        string DescrMarca { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938469)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938469)] set; }
        [DispId(1073938470)]
        string DescrProcedencia { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938470)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938470)] set; }
        [DispId(1073938471)]
        string DescrEspecie { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938471)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938471)] set; }
        [DispId(1073938472)]
        string DescrTipo { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938472)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938472)] set; }
        /// <summary>
        /// This member has the same shape as the other Descr strings. Its DispId follows in
        /// sequence with them.
        /// </summary>
        [DispId(1073938473)]
        string DescrCarroceria { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938473)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938473)] set; }
        [DispId(1073938474)]
        string DescrCor { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938474)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938474)] set; }
        [DispId(1073938475)]
        string DescrCombustivel { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938475)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938475)] set; }
        [DispId(1073938476)]
        string DescrSitVeiculo { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938476)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938476)] set; }
        /// <summary>
        /// This is the last Descr field in this block. The category code and its text appear
        /// further down in the interface.
        /// </summary>
        [DispId(1073938477)]
        string DescrMunicEmplac { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938477)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938477)] set; }
        /// <summary>
        /// This flag is settable from managed code like the other bools. It crosses COM as a
        /// VARIANT_BOOL.
        /// </summary>
        [DispId(1073938478)]
        bool VeiculoCadastrado { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938478)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938478)] set; }
        /// <summary>
        /// This property has only a getter, so assigning to it is a compile error in C#. Its DispId
        /// falls in a different numeric range from the settable data properties.
        /// </summary>
        [DispId(1745027074)]
        bool IndUsuarioComPrivilegio { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1745027074)] get; }
        /// <summary>
        /// ComImport interface members default to PreserveSig false. A failing HRESULT from the
        /// server is therefore turned into an exception such as COMException rather than returned,
        /// and the bool result is the method's retval converted from VARIANT_BOOL.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Selecionar([In, MarshalAs(UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente);
        /// <summary>
        /// This takes no arguments and returns nothing. Its effect, if any, can only be seen by
        /// reading properties afterwards, and a server failure surfaces as an exception.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Limpa();
        /// <summary>
        /// The count has only a getter and is a 16-bit short. It shares the I2 range with the
        /// indexer's parameter, so a list longer than 32767 entries could not be addressed.
        /// </summary>
        [DispId(1745027082)]
        short QtdItensLista { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1745027082)] get; }
        /// <summary>
        /// IndexerName renames the C# indexer's underlying property to ItemLista, so it appears
        /// under that name. Each access crosses COM and returns an interface pointer wrapped as
        /// CPVeiculo. The base of the index is not set here, so callers must follow the server's
        /// convention.
        /// </summary>
        [DispId(1745027081), IndexerName("ItemLista")]
        CPVeiculo this[[In, MarshalAs(UnmanagedType.I2)] short iIndice] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] [DispId(1745027081)] get; }
        /// <summary>
        /// Each object parameter is marshaled as a VARIANT (UnmanagedType.Struct). A caller can
        /// pass a string, a number or null, and null arrives at the server as an empty VARIANT
        /// rather than an empty string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Localizar([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);
        /// <summary>
        /// The MethodImpl, DispId and return attributes appear in a different order than on the
        /// other methods. Attribute order has no effect, and the return value is still a
        /// VARIANT_BOOL.
        /// </summary>
        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool MostraTela();
        /// <summary>
        /// CodCategoria is a 16-bit code. Its DispId jumps past several values after the preceding
        /// data properties, and the jump is harmless because DispIds only need to match the server.
        /// </summary>
        [DispId(1073938483)]
        short CodCategoria { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938483)] get; [param: In, MarshalAs(UnmanagedType.I2)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938483)] set; }
        [DispId(1073938484)]
        string DescrCategoria { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938484)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938484)] set; }
        /// <summary>
        /// CaptionForm and CaptionBotao are plain BSTR properties. Nothing on the managed side
        /// limits their length or content.
        /// </summary>
        [DispId(1073938489)]
        string CaptionForm { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938489)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938489)] set; }
        [DispId(1073938490)]
        string CaptionBotao { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938490)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938490)] set; }
        /// <summary>
        /// SemUF is another VARIANT_BOOL flag with both getter and setter.
        /// </summary>
        [DispId(1073938491)]
        bool SemUF { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938491)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938491)] set; }
        /// <summary>
        /// JulTransBin, CodTransBin and SeqTransBin are all carried as text. Numeric-looking values
        /// must be parsed by the caller, and leading zeros are kept.
        /// </summary>
        [DispId(1073938496)]
        string JulTransBin { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938496)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938496)] set; }
        [DispId(1073938497)]
        string CodTransBin { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938497)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938497)] set; }
        [DispId(1073938498)]
        string SeqTransBin { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938498)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938498)] set; }
        /// <summary>
        /// Despite its name, this is a plain 32-bit signed integer (I4), not an IntPtr. On a 64-bit
        /// process it cannot hold a full native address.
        /// </summary>
        [DispId(1073938503)]
        int Pointer { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938503)] get; [param: In, MarshalAs(UnmanagedType.I4)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938503)] set; }
        /// <summary>
        /// This is a VARIANT_BOOL flag with independent get and set.
        /// </summary>
        [DispId(1073938509)]
        bool IndPlacaEspecial { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938509)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938509)] set; }
        [DispId(1073938510)]
        string PlacaQuente { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938510)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938510)] set; }
        /// <summary>
        /// Localizar2 has its own DispId and slot after the earlier members, so Localizar keeps
        /// working unchanged. The added flag is a VARIANT_BOOL marked In, and the three VARIANT
        /// arguments behave as in Localizar.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Localizar2([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In, MarshalAs(UnmanagedType.VariantBool)] bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// The second argument is In/Out by reference, so the server may write a new value into the
        /// caller's variable before returning. Callers must pass a bool variable, not a constant,
        /// and should read it again after the call.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool Selecionar2([In, MarshalAs(UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente, [In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// IndRestricaoAdministrativa and IndRestricaoJudicial are separate VARIANT_BOOL
        /// properties. Setting one does not change the other from the managed side.
        /// </summary>
        [DispId(1073938516)]
        bool IndRestricaoAdministrativa { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938516)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938516)] set; }
        [DispId(1073938517)]
        bool IndRestricaoJudicial { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938517)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938517)] set; }
        /// <summary>
        /// Localizar3 adds a fifth In flag on top of Localizar2's parameters. It occupies its own
        /// slot and DispId, so the earlier overloads stay callable.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Localizar3([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In, MarshalAs(UnmanagedType.VariantBool)] bool bLocalizarPlacasEspeciais, [In, MarshalAs(UnmanagedType.VariantBool)] bool bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// Here the third argument is a VARIANT passed by reference rather than a bool. On return,
        /// the caller's object may hold a different value or type, so it should be type-checked
        /// before any cast; the ref bool behaves as in Selecionar2.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Selecionar3([In, MarshalAs(UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente, [In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool bLocalizarPlacasEspeciais, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// This property is an unsigned 8-bit byte (U1) holding 0 to 255. Casting a larger int into
        /// it in an unchecked context keeps only the low 8 bits, so 300 becomes 44.
        /// </summary>
        [DispId(1073938524)]
        byte PropTipoIdent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938524)] get; [param: In, MarshalAs(UnmanagedType.U1)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938524)] set; }
        /// <summary>
        /// PropNroIdent, PropOrgaoIdent and PropUfIdent are independent BSTR fields that sit next
        /// to the byte above. This declaration creates no link between them.
        /// </summary>
        [DispId(1073938525)]
        string PropNroIdent { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938525)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938525)] set; }
        [DispId(1073938526)]
        string PropOrgaoIdent { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938526)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938526)] set; }
        /// <summary>
        /// This is the last member of the interface. Any new member must be added after it so that
        /// existing vtable slots keep their positions.
        /// </summary>
        [DispId(1073938527)]
        string PropUfIdent { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938527)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(1073938527)] set; }
    }
}
