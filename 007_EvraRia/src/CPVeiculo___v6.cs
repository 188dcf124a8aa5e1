/*
 * Declares a managed view of an existing COM object, so .NET code can read and write a large set
 * of vehicle and owner properties and call its lookup, selection, clearing and screen methods. The
 * interface is ComImport with a fixed Guid, so the runtime never builds an implementation for it.
 * Casting a runtime-callable wrapper to this type performs a QueryInterface for that Guid, and
 * every member is then forwarded to the native object. No state is kept on the managed side: each
 * get or set is a separate call across the boundary. No InterfaceType is given, so the interface
 * is treated as dual, which ties both the declaration order and the DispIds to the native type
 * library.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// FHidden only hides the type from type-library browsers. The Guid is what binds it to the
    /// native interface: changing any digit makes the cast fail with an InvalidCastException.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("335DFBE9-CF99-4AC9-AA98-AAE418F7C478")]
    public interface CPVeiculo___v6
    {
        /// <summary>
        /// Declaration order fixes the vtable slots after the seven IUnknown and IDispatch entries.
        /// Inserting, removing or reordering any member, or swapping a get with its set, shifts
        /// every later slot, so calls reach the wrong native function.
        /// </summary>
        [DispId(0x40030002)]
        string Aviso
        {
            // Each accessor repeats its property's DispId, and the two must agree with the type
            // library, because late-bound calls through IDispatch find the member by this number.
            // The getter copies the returned BSTR into a managed string and frees it.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter sends the managed string as a fresh BSTR, and a null string travels as a
            // null BSTR. The [In] marks the value as one-way, so nothing is copied back.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A short maps to a 16-bit integer on both sides, so only -32768 to 32767 fit. A cast from
        /// int wraps silently in an unchecked context; for example, (short)40000 becomes -25536.
        /// </summary>
        [DispId(0x40030003)]
        short IndConsBIN
        {
            // Without PreserveSig, the value arrives through the hidden [out, retval] slot, and a
            // failing HRESULT is raised as an exception rather than returned as a default value.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            [param: In]
            set;
        }
        /// <summary>
        /// In a COM signature, bool marshals as VARIANT_BOOL, a 16-bit value where true is -1 and
        /// false is 0. The marshaler converts both ways, so managed code sees only true or false.
        /// </summary>
        [DispId(0x40030004)]
        bool IndFurtado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            [param: In]
            set;
        }
        /// <summary>
        /// As with every string property here, no length or format check runs on the managed side,
        /// so whether a value is accepted depends on the native setter alone.
        /// </summary>
        [DispId(0x40030005)]
        string UFplaca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Placa and the next property have separate DispIds and slots. Setting one makes no
        /// managed-side change to the other.
        /// </summary>
        [DispId(0x40030006)]
        string Placa
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a text property, so the value crosses as a BSTR and keeps any leading zeros a
        /// numeric type would drop.
        /// </summary>
        [DispId(0x40030007)]
        string PlacaEmNumeros
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is marshaled as a BSTR in both directions, like the other string members.
        /// </summary>
        [DispId(0x40030008)]
        string Chassi
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030008)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030008)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Text rather than a number, so digits, leading zeros and any separators pass through
        /// unchanged.
        /// </summary>
        [DispId(0x40030009)]
        string RENAVAM
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030009)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030009)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, so the same -32768 to 32767 range and wrapping cast apply
        /// as for IndConsBIN.
        /// </summary>
        [DispId(0x4003000a)]
        short CodSitVeic
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000a)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000a)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a BSTR pair with no managed-side validation.
        /// </summary>
        [DispId(0x4003000b)]
        string Motor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000b)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000b)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// An int maps to a 32-bit COM long, covering -2147483648 to 2147483647, so no narrowing
        /// occurs for values held in a C# int.
        /// </summary>
        [DispId(0x4003000c)]
        int CodMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000c)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000c)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is another 16-bit code, marshaled directly with no conversion.
        /// </summary>
        [DispId(0x4003000d)]
        short CodTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000d)]
            [param: In]
            set;
        }
        /// <summary>
        /// C# callers must use this name with its lower-case initial. Only the slot and DispId bind
        /// it to the native member.
        /// </summary>
        [DispId(0x4003000e)]
        int codMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000e)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000e)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x4003000f)]
        short CodEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000f)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000f)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x40030010)]
        short CodCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030010)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030010)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x40030011)]
        short CodCor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030011)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030011)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x40030012)]
        short CodCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030012)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030012)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x40030013)]
        short CodProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030013)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030013)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is held as a short, so a four-digit value such as 2024 fits easily below the 32767
        /// limit.
        /// </summary>
        [DispId(0x40030014)]
        short AnoFabricacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030014)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030014)]
            [param: In]
            set;
        }
        /// <summary>
        /// This uses the same 16-bit range as AnoFabricacao. The two are independent slots, and no
        /// managed code relates them.
        /// </summary>
        [DispId(0x40030015)]
        short AnoModelo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030015)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030015)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is held as text, so no numeric parsing or rounding happens in transit.
        /// </summary>
        [DispId(0x40030016)]
        string Potencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030016)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030016)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a short, so the largest positive value that can be stored is 32767.
        /// </summary>
        [DispId(0x40030017)]
        short Cilindradas
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030017)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030017)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is text rather than a number, so decimal separators and units pass unchanged.
        /// </summary>
        [DispId(0x40030018)]
        string CMT
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030018)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030018)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair with the same text semantics as CMT.
        /// </summary>
        [DispId(0x40030019)]
        string PBT
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030019)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030019)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair; no numeric conversion is applied.
        /// </summary>
        [DispId(0x4003001a)]
        string CapCarga
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001a)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001a)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is kept as a string, so it is not range-checked on the managed side.
        /// </summary>
        [DispId(0x4003001b)]
        string Lotacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001b)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001b)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a string, not a date type, so no date parsing or time-zone conversion happens
        /// during marshaling.
        /// </summary>
        [DispId(0x4003001c)]
        string SAMDultAtualizacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001c)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001c)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x4003001d)]
        short PropFisJur
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001d)]
            [param: In]
            set;
        }
        /// <summary>
        /// As a BSTR, the value keeps leading zeros and any punctuation exactly as set.
        /// </summary>
        [DispId(0x4003001e)]
        string PropCPFCNPJ
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001e)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001e)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair; null and empty strings are both passed through to the native
        /// setter.
        /// </summary>
        [DispId(0x4003001f)]
        string PropNome
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001f)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001f)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair with no managed-side checks.
        /// </summary>
        [DispId(0x40030020)]
        string PropEndereco
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030020)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030020)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This text property sits beside the numeric PropCodMunicipio; the two are separate slots
        /// with no managed link.
        /// </summary>
        [DispId(0x40030021)]
        string PropMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030021)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030021)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a 32-bit integer code, marshaled as a COM long.
        /// </summary>
        [DispId(0x40030022)]
        int PropCodMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030022)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030022)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is text, so leading zeros survive.
        /// </summary>
        [DispId(0x40030023)]
        string PropCEP
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030023)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030023)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x40030024)]
        string PropUF
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030024)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030024)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a settable text property. Writing it does not change codMarca on the managed
        /// side.
        /// </summary>
        [DispId(0x40030025)]
        string DescrMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030025)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030025)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a settable BSTR pair, independent of CodProcedencia in managed code.
        /// </summary>
        [DispId(0x40030026)]
        string DescrProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030026)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030026)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x40030027)]
        string DescrEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030027)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030027)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x40030028)]
        string DescrTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x40030029)]
        string DescrCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x4003002a)]
        string DescrCor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002a)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002a)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x4003002b)]
        string DescrCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002b)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002b)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x4003002c)]
        string DescrSitVeiculo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002c)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002c)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x4003002d)]
        string DescrMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a settable VARIANT_BOOL, so managed code can write it as well as read it.
        /// </summary>
        [DispId(0x4003002e)]
        bool VeiculoCadastrado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002e)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002e)]
            [param: In]
            set;
        }
        /// <summary>
        /// Only a getter is declared, so it takes a single vtable slot, and C# rejects any
        /// assignment at compile time.
        /// </summary>
        [DispId(0x68030002)]
        bool IndUsuarioComPrivilegio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            get;
        }
        /// <summary>
        /// This returns the native method's bool. The [In] argument is sent one way, so nothing
        /// comes back through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        bool Selecionar([In] bool bAceitarVeiculoNaoExistente);
        /// <summary>
        /// Declared void, so the only outcome besides success is a failing HRESULT, which arrives
        /// as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void Limpa();
        /// <summary>
        /// This is read-only and returned as a short, so it cannot report more than 32767.
        /// </summary>
        [DispId(0x6803000a)]
        short QtdItensLista
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)]
            get;
        }
        /// <summary>
        /// IndexerName makes the compiled accessor get_ItemLista, so the managed name matches the
        /// slot. The index is a 16-bit short.
        /// </summary>
        [IndexerName("ItemLista"), DispId(0x68030009)]
        CPVeiculo this[[In] short iIndice]
        {
            // The result is marshaled as an interface pointer and wrapped as CPVeiculo. A null
            // pointer from the native side comes back as null.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Each object argument is marshaled as a VARIANT: a string becomes VT_BSTR, a boxed short
        /// VT_I2, and null VT_EMPTY. COM has no overloading, which is why the later variants carry
        /// distinct names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        bool Localizar([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);
        /// <summary>
        /// This takes no arguments and returns the native bool. Any failure surfaces as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        bool MostraTela();
        /// <summary>
        /// This is a 16-bit code field, passed by value.
        /// </summary>
        [DispId(0x40030033)]
        short CodCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030033)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030033)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a BSTR pair, independent of CodCategoria on the managed side.
        /// </summary>
        [DispId(0x40030034)]
        string DescrCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030034)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030034)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a settable BSTR pair.
        /// </summary>
        [DispId(0x40030039)]
        string CaptionForm
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030039)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030039)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a settable BSTR pair.
        /// </summary>
        [DispId(0x4003003a)]
        string CaptionBotao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003a)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003a)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a VARIANT_BOOL property that can be read and written.
        /// </summary>
        [DispId(0x4003003b)]
        bool SemUF
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003b)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003b)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is text, passed as a BSTR.
        /// </summary>
        [DispId(0x40030040)]
        string JulTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030040)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030040)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is text, passed as a BSTR.
        /// </summary>
        [DispId(0x40030041)]
        string CodTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030041)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030041)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is text, so leading zeros are kept.
        /// </summary>
        [DispId(0x40030042)]
        string SeqTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030042)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030042)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is marshaled as a plain 32-bit integer, and nothing here converts it to or from a
        /// managed reference.
        /// </summary>
        [DispId(0x40030047)]
        int Pointer
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030047)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030047)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a settable VARIANT_BOOL.
        /// </summary>
        [DispId(0x4003004d)]
        bool IndPlacaEspecial
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004d)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a BSTR pair with no managed-side checks.
        /// </summary>
        [DispId(0x4003004e)]
        string PlacaQuente
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004e)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004e)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This uses the same VARIANT arguments as Localizar plus one one-way VARIANT_BOOL. It has
        /// its own DispId and slot, so it is a separate native method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        bool Localizar2([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// The ref bool with [In, Out] sends the caller's value and copies the native value back
        /// afterwards. The argument must be a writable variable, and it may hold a different value
        /// on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        bool Selecionar2([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// This is a settable VARIANT_BOOL.
        /// </summary>
        [DispId(0x40030054)]
        bool IndRestricaoAdministrativa
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030054)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030054)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is a settable VARIANT_BOOL, independent of IndRestricaoAdministrativa.
        /// </summary>
        [DispId(0x40030055)]
        bool IndRestricaoJudicial
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030055)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030055)]
            [param: In]
            set;
        }
        /// <summary>
        /// This extends Localizar2 with a second one-way bool. The earlier two variants keep their
        /// own slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001e)]
        bool Localizar3([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais, [In] bool bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// The third argument is a VARIANT in both directions. A boxed bool goes in as VT_BOOL, and
        /// whatever VARIANT the native code leaves is unboxed into a new object, so check its type
        /// before unboxing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        bool Selecionar3([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// A byte maps to an unsigned 8-bit value, 0 to 255. A cast from int keeps only the low
        /// byte, so (byte)300 yields 44.
        /// </summary>
        [DispId(0x4003005c)]
        byte PropTipoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005c)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005c)]
            [param: In]
            set;
        }
        /// <summary>
        /// This is text, so leading zeros and punctuation are kept.
        /// </summary>
        [DispId(0x4003005d)]
        string PropNroIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005d)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005d)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is a BSTR pair.
        /// </summary>
        [DispId(0x4003005e)]
        string PropOrgaoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005e)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005e)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This is the last declared slot. Anything added to the interface goes after it to keep
        /// the earlier slots aligned.
        /// </summary>
        [DispId(0x4003005f)]
        string PropUfIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005f)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005f)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
