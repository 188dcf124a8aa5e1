/*
 * Declares a COM interface through which managed code drives a panel object implemented outside
 * .NET, reading and writing its layout flags, percentage sizes, style, control names and mouse
 * pointer. Each getter and setter pair shares one DispId, so together they form one COM property,
 * and the runtime supplies every body through interop rather than C# code. With no InterfaceType
 * given, the interface is treated as dual, so calls bind by vtable slot and member order must
 * match the COM type exactly. A caller gets it by casting a COM object, which queries for the Guid
 * below.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// TypeLibType 0x10 is the FHidden flag of TypeLibTypeFlags; if the object does not answer the
    /// query for this Guid, the cast throws InvalidCastException.
    /// </summary>
    [ComImport, Guid("51F0C21B-C39E-11D7-AE48-0040A70482AC"), TypeLibType((short) 0x10), ComConversionLoss]
    public interface prPainel___v1 {
        /// <summary>
        /// Write-only indexed property named SetaControle in metadata; the value is marshaled as an
        /// IDispatch pointer, so it must be a COM-visible object, and the short index crosses by
        /// reference.
        /// </summary>
        [IndexerName("SetaControle"), DispId(0x68030009)]
        object this[[In, Out] short indcontr] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] [param: In, Out, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// Getter and setter below share DispId 0x68030008; the setter takes its value by ref, so
        /// callers must pass a variable and the call may write back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        bool get_FixaBarraVert();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_FixaBarraVert([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        bool get_FixaBarraHori();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        void set_FixaBarraHori([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        bool get_QuebraBarraVert();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        void set_QuebraBarraVert([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        bool get_QuebraBarraHori();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_QuebraBarraHori([In, Out] ref bool p0);
        /// <summary>
        /// The Percentual values cross as 16-bit shorts and nothing on this side checks their
        /// range.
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
        /// Estilo uses enEstiloPainel in both directions, so the enum's underlying values must
        /// match what the panel object expects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        enEstiloPainel get_Estilo();


        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        void set_Estilo([In, Out] ref enEstiloPainel p0);

        /// <summary>
        /// Indexed property put with no matching getter: both the short index and the flag go by
        /// reference, so each needs a local variable even for a constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        void set_MostraControle([In, Out] ref short indcontr, [In, Out] ref bool p1);
        /// <summary>
        /// Controle1 to Controle4 travel as BSTRs; the runtime converts between the managed string
        /// and a COM-allocated BSTR in each direction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        void set_Controle1([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle1();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        void set_Controle2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall),SpecialName, DispId(0x6803000C)]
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
        /// MousePointer is a plain short with no enumeration here, so the meaning of each value
        /// rests with the panel object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        void set_MousePointer([In, Out] ref short p0);
        /// <summary>
        /// The only member that is not a property accessor, taking no arguments and returning
        /// nothing; its DispId lies outside the 0x68030000 series used by the accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)]
        void RetornaCtrlsInt();
    }
}
