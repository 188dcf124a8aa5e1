/*
 * Declares a COM interface for the same panel object model, identified by its own Guid, so the
 * object must support that interface ID for a cast to succeed. Property values move through getter
 * and setter pairs that share a DispId, while the runtime implements every member through interop.
 * The interface counts as dual, so the vtable order of declared members is part of the contract
 * and must not be rearranged.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface ID used in QueryInterface; changing it points the cast at a
    /// different COM interface.
    /// </summary>
    [ComImport, Guid("81E17524-D986-11D7-AE48-0040A70482AC"), TypeLibType((short) 0x10), ComConversionLoss]
    public interface prPainel___v2 {
        /// <summary>
        /// Only a setter exists, so controls can be assigned by index but not read back through
        /// this indexer; the object is marshaled as IDispatch.
        /// </summary>
        [IndexerName("SetaControle"), DispId(0x68030009)]
        object this[[In, Out] short indcontr] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] [param: In, Out, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// FixaBarraVert reads as a bool; its setter below expects a ref argument that the call may
        /// overwrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        bool get_FixaBarraVert();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_FixaBarraVert([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        bool get_FixaBarraHori();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        void set_FixaBarraHori([In, Out] ref bool p0);
        /// <summary>
        /// The Quebra flags follow the same get and set pattern, each pair bound by one DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        bool get_QuebraBarraVert();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        void set_QuebraBarraVert([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        bool get_QuebraBarraHori();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_QuebraBarraHori([In, Out] ref bool p0);
        /// <summary>
        /// Width and height percentages are shorts; any limits on them live in the panel object,
        /// not here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        short get_PercentualLargura1();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_PercentualLargura1([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        short get_PercentualLargura3();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        void set_PercentualLargura3([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        short get_PercentualAltura1();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_PercentualAltura1([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        short get_PercentualAltura2();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        void set_PercentualAltura2([In, Out] ref short p0);

        /// <summary>
        /// Estilo and its setter share DispId 0x68030000, the lowest in this property series.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        enEstiloPainel get_Estilo();


        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        void set_Estilo([In, Out] ref enEstiloPainel p0);

        /// <summary>
        /// Setting MostraControle needs a variable for both the index and the bool, because both
        /// are passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        void set_MostraControle([In, Out] ref short indcontr, [In, Out] ref bool p1);
        /// <summary>
        /// Strings are marshaled as BSTR each way, so a null string crosses as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        void set_Controle1([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle1();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        void set_Controle2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C), SpecialName] [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle2();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)]
        void set_Controle3([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle3();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        void set_Controle4([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle4();
        /// <summary>
        /// MousePointer travels as a short, with its value set handed back by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        void set_MousePointer([In, Out] ref short p0);
        /// <summary>
        /// Called with no arguments and no result, so any effect shows only in the object's state
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)]
        void RetornaCtrlsInt();
    }
}
