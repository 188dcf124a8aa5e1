/*
 * Declares a managed view of a COM dual interface, so .NET code can read and set a COM server's
 * state and call its methods through a runtime-callable wrapper. No member has a managed body:
 * each accessor and method is an InternalCall stub that the runtime forwards to the COM object.
 * Early-bound calls reach the server through vtable slots taken in the order the members are
 * declared here, while late-bound IDispatch callers find members by their DispId numbers. Strings
 * cross as BSTRs, and objects cross as IDispatch pointers, typed interface pointers or VARIANTs.
 * Array parameters cross as SAFEARRAYs, and ref parameters marked In/Out are copied back to the
 * caller when the call returns. Several properties appear as get_/set_ method pairs because their
 * setters take the value by reference, which a C# property accessor cannot declare.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// ComImport tells the runtime that this interface is defined by the COM type and not
    /// implemented in managed code. The Guid is the interface ID used when a COM object is cast to
    /// this type, so it must match the server's IID exactly or the cast fails. TypeLibType records
    /// the imported type-library flags as a raw short value.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.Guid("1E76993B-0BD1-4CB3-9900-6215AA3479F2")]
    [global::System.Runtime.InteropServices.TypeLibType((short)16)]
    public interface CSysCom___v13
    {
        /// <summary>
        /// The property and each of its accessors carry the same DispId, because COM addresses a
        /// property by a single DispId and tells reading from writing by the invoke kind. In the
        /// vtable the getter takes the slot just before the setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938617)]
        bool BaixarVersao {
            // InternalCall means there is no managed body. A failing HRESULT from the server comes
            // back to the caller as an exception mapped from that HRESULT, not as a return value.
            [global::System.Runtime.InteropServices.DispId(1073938617)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // In COM interop a bool crosses as a VARIANT_BOOL by default, so true is sent as -1
            // and false as 0. The In marker on the value means it is only copied toward the
            // server.
            [global::System.Runtime.InteropServices.DispId(1073938617)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// This is a read/write bool with the same shape as the property above. Its DispId is the
        /// next number in sequence, but its slot depends only on where it sits in this list.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938618)]
        bool SOE {
            [global::System.Runtime.InteropServices.DispId(1073938618)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938618)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// The getter's BSTR is copied into a new managed string and the native copy is freed by
        /// the marshaler, so the caller is left holding no native memory.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938619)]
        string MsgCancel {
            // The BSTR marshaling is stated explicitly here, although BSTR is also the default for
            // strings in COM interface signatures.
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1073938619)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter sends a BSTR copy of the managed string. A null reference is passed as a
            // null BSTR pointer.
            [global::System.Runtime.InteropServices.DispId(1073938619)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This is a read/write BSTR property built the same way as MsgCancel, with a getter slot
        /// followed by a setter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938620)]
        string MsgTransmissao {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1073938620)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938620)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This is another read/write BSTR property. Reordering it relative to its neighbours would
        /// shift every later vtable slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938621)]
        string AppTitle {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1073938621)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938621)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This is a read/write BSTR property. Both of its accessors share the one DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938622)]
        string WindowPadrao {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1073938622)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938622)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This is a read/write bool property. As with the other bools, it is marshaled as a
        /// VARIANT_BOOL in both directions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938623)]
        bool TransCancelada {
            [global::System.Runtime.InteropServices.DispId(1073938623)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938623)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// The value crosses as a raw IDispatch pointer rather than a VARIANT. The getter returns a
        /// runtime-callable wrapper over the server's dispatch object, or null when the server
        /// holds a null pointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938624)]
        object MDIApp {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [global::System.Runtime.InteropServices.DispId(1073938624)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter hands the server an IDispatch pointer for the managed object supplied,
            // and null sends a null pointer.
            [global::System.Runtime.InteropServices.DispId(1073938624)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// This is declared as a bare SpecialName method instead of a property, because the
        /// matching setter's by-reference parameter cannot be written as a property accessor. The
        /// result is a 16-bit short, so it ranges from -32768 to 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027282)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The setter takes the new value by reference, so the COM side is allowed to write back
        /// into the caller's variable. This slot must stay directly after get_TimeoutVELTADEX.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027282)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_TimeoutVELTADEX([In()] [Out()] ref short p0);

        /// <summary>
        /// Only a getter is declared, so C# callers have no way to assign this property through
        /// this interface, and it takes one vtable slot instead of two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027281)]
        string NumeroIP {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027281)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read/write bool property, marshaled as a VARIANT_BOOL. It has the same DispId
        /// on both accessors.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027280)]
        bool MostraTela {
            [global::System.Runtime.InteropServices.DispId(1745027280)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1745027280)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// The argument is an in-only BSTR passed by value, so nothing is written back into it. The
        /// returned BSTR is the only output, copied into a new managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispId(1610809555)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnviaString([In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao);

        /// <summary>
        /// This method takes no arguments and returns nothing. Any failure reported by the server
        /// surfaces only as an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809556)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finaliza();

        /// <summary>
        /// This is a read-only bool, exposed through a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027279)]
        bool CalmetecLogado {
            [global::System.Runtime.InteropServices.DispId(1745027279)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only bool, exposed through a single getter slot. Its DispId is one below
        /// the previous property's, since DispIds need not rise with declaration order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027278)]
        bool TeltalixLogado {
            [global::System.Runtime.InteropServices.DispId(1745027278)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// enumAmbiente crosses as its underlying integer with no range check. A number the server
        /// returns that has no named member still arrives as that enum type holding the raw value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027277)]
        enumAmbiente Ambiente {
            [global::System.Runtime.InteropServices.DispId(1745027277)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This uses the same split getter/setter pattern as TimeoutVELTADEX, with this getter's
        /// slot placed directly before the matching setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027276)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_AplicacaoGID();

        /// <summary>
        /// The flag is passed by reference as a pointer to a VARIANT_BOOL. After the call the
        /// caller's variable holds whatever the server left there, so pass a copy if the original
        /// must stay unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027276)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_AplicacaoGID([In()] [Out()] ref bool p0);

        /// <summary>
        /// This is another split getter, returning a VARIANT_BOOL converted to bool. Its slot must
        /// stay directly before set_AplicacaoGVP.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027275)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_AplicacaoGVP();

        /// <summary>
        /// The by-reference bool can be rewritten by the server during the call, in the same way as
        /// set_AplicacaoGID.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027275)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_AplicacaoGVP([In()] [Out()] ref bool p0);

        /// <summary>
        /// This is a read-only bool with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027274)]
        bool RENPAC {
            [global::System.Runtime.InteropServices.DispId(1745027274)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This split getter is paired with the by-reference setter below. Both share one DispId
        /// for late-bound access.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027273)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_SessaoNaoGid();

        /// <summary>
        /// The by-reference flag may come back changed, so the caller's variable is not guaranteed
        /// to keep the value it passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027273)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_SessaoNaoGid([In()] [Out()] ref bool p0);

        /// <summary>
        /// This is a split getter with the same shape as the others, and it must stay directly
        /// before its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027272)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_ModoServer();

        /// <summary>
        /// This by-reference setter follows the same rules as the other split setters.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027272)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_ModoServer([In()] [Out()] ref bool p0);

        /// <summary>
        /// This getter is split from its setter because the setter takes an IDispatch pointer by
        /// reference. It returns a wrapper over the server's dispatch object, or null.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [global::System.Runtime.InteropServices.DispId(1745027271)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        object get_Modulo();

        /// <summary>
        /// The object travels as an IDispatch pointer in both directions. When the call returns,
        /// the caller's reference may have been replaced by a different wrapper or by null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027271)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_Modulo([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        /// <summary>
        /// This is a read-only BSTR property, copied into a new managed string on each read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027270)]
        string ClienteMTM {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027270)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// All three arguments are In/Out references: the dispatch object and both BSTRs are sent
        /// to the server, and whatever it writes back replaces the caller's values once the call
        /// returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809560)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimpaFilaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        /// <summary>
        /// This method takes no arguments. The returned BSTR is copied into a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispId(1610809563)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MtmVersao();

        /// <summary>
        /// bMSG is optional with a default of true, so a call that leaves it out sends true.
        /// Because it is an In/Out reference, the server receives a pointer to that value and may
        /// overwrite it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809564)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This returns a 16-bit short rather than a bool. When left out, bPas defaults to false
        /// and bMSG to true. Both are positional, so giving bMSG while skipping bPas needs a named
        /// argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809567)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short EnviaRajadaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bPas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// sRespostas is a System.Array passed by reference and exchanged as a SAFEARRAY pointer.
        /// The server may replace it, so read the array from the variable after the call, and check
        /// its bounds, because a SAFEARRAY with bounds 1 to 3 arrives with GetLowerBound(0) equal
        /// to 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809568)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajadaH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref Array sRespostas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This combines two In/Out BSTR references with a by-reference SAFEARRAY, and only bMSG is
        /// optional. Every other argument may come back changed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809569)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajadaH32A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref Array sRespostas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This takes a single by-reference IDispatch pointer and returns a 16-bit short, so the
        /// passed reference can be swapped by the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809570)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short gfunTranSca([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

        /// <summary>
        /// This takes no arguments and returns nothing. Any failure surfaces only as an exception
        /// mapped from its HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809572)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA is required and comes before the optional bMSG, which defaults to true, so only
        /// bMSG may be left out.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809573)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoGen([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref bool bSCA, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This is a read-only BSTR property with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027269)]
        string Fone {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027269)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property, copied into a new managed string on each read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027268)]
        string CGC {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027268)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This value is exposed as a BSTR, so any parsing of it is up to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027267)]
        string Hora {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027267)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027266)]
        string SAMD {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027266)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// int crosses as a 32-bit signed COM long, so values above 2147483647 cannot be
        /// represented.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027265)]
        int CEP {
            [global::System.Runtime.InteropServices.DispId(1745027265)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027264)]
        string Compl {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027264)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This value is exposed as a BSTR rather than a number, so the caller receives the
        /// server's text unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027263)]
        string Nro {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027263)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only 32-bit signed integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027262)]
        int CodLogr {
            [global::System.Runtime.InteropServices.DispId(1745027262)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only 32-bit signed integer with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027261)]
        int CodMunic {
            [global::System.Runtime.InteropServices.DispId(1745027261)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027260)]
        string RzSocial {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027260)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property, copied into a new managed string on each read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027259)]
        string Cliente {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027259)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027258)]
        string Operador {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027258)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027257)]
        string NomeOperador {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027257)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027256)]
        string Setor {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027256)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only bool, marshaled as a VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027255)]
        bool Logado {
            [global::System.Runtime.InteropServices.DispId(1745027255)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only bool with its own DispId, separate from Logado.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027254)]
        bool Logando {
            [global::System.Runtime.InteropServices.DispId(1745027254)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This takes no arguments and returns nothing, so any outcome beyond an exception is
        /// visible only through the server's own state.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809574)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TrocaSenha();

        /// <summary>
        /// This takes no arguments and returns the server's result as a VARIANT_BOOL converted to
        /// bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809575)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EfetuaLogon();

        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809576)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EfetuaLogoff();

        /// <summary>
        /// sTransacao is required, while sFuncao and botao are optional. botao carries
        /// IDispatchConstant, so leaving it out sends a dispatch wrapper around null, which is a
        /// null IDispatch, rather than a missing-argument marker. All three are In/Out, so they may
        /// come back changed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809578)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PossuiPerm([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object botao);

        /// <summary>
        /// All four BSTR arguments are In/Out references and none is optional. The server may write
        /// back into any of them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809579)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaLogon([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

        /// <summary>
        /// This is a read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027253)]
        string Classes {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027253)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809588)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BloquearSistema();

        /// <summary>
        /// This has the same signature as LimpaFilaH32 but its own DispId and vtable slot, so the
        /// two reach separate server methods.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809594)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimpaFila1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        /// <summary>
        /// This has the same signature as EnviaTransacaoH32, with bMSG optional and defaulting to
        /// true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809595)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacao1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This has the same signature as EnviaTransacao1 but is a separate server method with its
        /// own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809596)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacao2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This returns a 16-bit short. Only bPas is optional, with a default of false, and there
        /// is no bMSG argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809597)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short EnviaRajada1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bPas);

        /// <summary>
        /// Neither argument is optional. sRespostas is exchanged as a SAFEARRAY by reference and
        /// may be replaced by the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809598)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajada2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref Array sRespostas);

        /// <summary>
        /// This has the same shape as EnviaRajadaH32A but has no optional bMSG, so all four
        /// arguments must be supplied.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809599)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajada1A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref Array sRespostas);

        /// <summary>
        /// Both flags are optional: bMSG defaults to true and bVELTADEX to false. The first argument is
        /// named classe rather than sClasse, and late-bound calls that use named arguments must use
        /// that name.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809600)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bVELTADEX);

        /// <summary>
        /// Both BSTR arguments are In/Out references, so the server may rewrite either one, and the
        /// result is a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809604)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ValidaCredenciado([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// This has the same signature as ValidaCredenciado but is reached through a different
        /// DispId and slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809605)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ValidaCredenciado2([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// This has the same argument shape as the two methods above, with both strings passed by
        /// reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809606)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ChecarVersoes([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// The key is an in-only BSTR passed by value, so nothing is written back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809607)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DelObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave);

        /// <summary>
        /// UnmanagedType.Struct on an object means a VARIANT. Primitives, strings, arrays and COM
        /// objects are each converted to the matching VARIANT type, and because the VARIANT is
        /// passed by reference the server can also change the caller's value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809608)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// The value arrives through the by-reference obj, converted from its VARIANT type: for
        /// example, a VT_I4 becomes a boxed int and a VT_BSTR becomes a string. The bool return is
        /// separate from that value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809609)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809610)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ZeraTimeoutBloqueio();

        /// <summary>
        /// This is a read-only property returning an IDispatch pointer, so members of the returned
        /// object can only be reached late-bound.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027251)]
        object pMTM {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [global::System.Runtime.InteropServices.DispId(1745027251)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This returns a typed interface pointer, wrapped as a CAutoModulos, instead of a plain
        /// IDispatch object, so its members can be called early-bound.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispId(1610809611)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CAutoModulos CreateCAutoModulos();

        /// <summary>
        /// This returns a typed interface pointer wrapped as a GDD.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispId(1610809612)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.GDD CreateGDD();

        /// <summary>
        /// The DispId here jumps ahead of the numbers used nearby. DispIds only identify members
        /// for late binding, while the position in this list fixes the vtable slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027344)]
        bool NaoCredenGID {
            [global::System.Runtime.InteropServices.DispId(1745027344)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This takes no arguments and returns a BSTR copied into a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispId(1610809647)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string InfoOperadorParaRodapes();

        /// <summary>
        /// This is a read-only bool with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027378)]
        bool AguardandoComando {
            [global::System.Runtime.InteropServices.DispId(1745027378)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is like CreateCAutoModulos but takes oApp as a by-reference IDispatch pointer,
        /// which the server may replace before the call returns.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispId(1610809680)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CAutoModulos CreateCAutoModulos2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        /// <summary>
        /// This is a read-only property typed as CAutoModulos, marshaled as an interface pointer
        /// rather than as IDispatch.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027411)]
        ObveTra.CAutoModulos pAutoModulos {
            [return: MarshalAs(UnmanagedType.Interface)]
            [global::System.Runtime.InteropServices.DispId(1745027411)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is declared as a method, not a property, so early-bound callers must invoke it with
        /// parentheses. It returns an untyped IDispatch object, whose members must be reached with
        /// dynamic or reflection.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [global::System.Runtime.InteropServices.DispId(1610809688)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object cWebComm();

        /// <summary>
        /// The three credential strings are In/Out BSTR references. The result is a VARIANT
        /// converted to object, so the caller must test its runtime type before using it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [global::System.Runtime.InteropServices.DispId(1610809689)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object EfetuaLogonJava([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSenha);

        /// <summary>
        /// This takes no arguments and returns a VARIANT converted to object, whose runtime type
        /// depends on what the server returns.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [global::System.Runtime.InteropServices.DispId(1610809690)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, every argument is an in-only BSTR passed by value, so nothing is
        /// written back. sFuncao uses a C# default value, which the compiler emits as Optional with
        /// a default so callers may leave it out.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809705)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PossuiPerm2([In()] [MarshalAs(UnmanagedType.BStr)] string sWindow, [In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao, [In()] [MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

        /// <summary>
        /// The system name is passed by value as a BSTR, and the result is a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809720)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short GetNivelSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sSistema);

        /// <summary>
        /// This is a read-only bool. Its DispId sits just below UltimaPossuiPerm's.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027452)]
        bool MTMVIAREDE {
            [global::System.Runtime.InteropServices.DispId(1745027452)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is a read-only BSTR property with a single getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027453)]
        string UltimaPossuiPerm {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1745027453)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This is declared as a method returning a typed CWebComm2 interface pointer, unlike
        /// cWebComm, which returns an untyped IDispatch object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispId(1610809730)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CWebComm2 pWebComm2();

        /// <summary>
        /// This is a read/write BSTR property whose DispId is in the same range as the first
        /// properties, even though it sits much later in the slot order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938829)]
        string ServidorGVP {
            [return: MarshalAs(UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispId(1073938829)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispId(1073938829)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This takes no arguments and returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809739)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short funTipoConexao();

        /// <summary>
        /// enumNivelCliente crosses as its underlying integer. As with Ambiente, an unnamed value
        /// returned by the server arrives unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027472)]
        enumNivelCliente NivelCliente {
            [global::System.Runtime.InteropServices.DispId(1745027472)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The enum is passed in-only by value as its integer, with no range check, so nothing is
        /// written back. This member takes the last vtable slot in this declaration, and any member
        /// added after it must exist at that position in the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809791)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaAmbienteOffLine([In()] enumAmbiente iAmbiente);
    }
}
