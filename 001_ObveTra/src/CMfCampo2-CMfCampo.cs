/*
 * Declares managed bindings to a COM component: two interface versions describing a field object,
 * plus a class the COM runtime can create. The field object has name, position, size, type, group
 * and flag properties and value accessors indexed by occurrence. No logic runs in managed code.
 * Every member is an InternalCall that the runtime forwards to the COM object, marshaling strings
 * as BSTRs and object values as VARIANTs. A cast to one of these interfaces makes the runtime
 * query the object for that interface's GUID, and the cast throws InvalidCastException when the
 * object does not support it. Because these interfaces are dual by default, member order fixes
 * their vtable slots.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// The GUID identifies this interface version to QueryInterface. Its members, their order and
    /// their DispIds match CMfCampo2___v2 below, which differs only in its GUID, so both versions
    /// present the same vtable layout.
    /// </summary>
    [ComImport, Guid("021CC3C2-C8D9-4698-8F3E-43FBF850C41C"), TypeLibType((short)0x10)]
    public interface CMfCampo2___v3
    {
        /// <summary>
        /// Each accessor repeats the property's DispId, so late-bound IDispatch calls and
        /// early-bound vtable calls name the same member; BStr marshaling converts between .NET
        /// strings and COM BSTRs on both get and set.
        /// </summary>
        [DispId(0x40030000)]
        string nome { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)][param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Posicao and Tamanho are 16-bit shorts, limited to -32768..32767, while PosLong and
        /// TamLong further down are declared as 32-bit ints.
        /// </summary>
        [DispId(0x40030001)]
        short Posicao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030001)][param: In] set; }

        [DispId(0x40030002)]
        short Tamanho { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)][param: In] set; }

        /// <summary>
        /// Tipo and TipoGrupo use the enum types enumTipoCampoMainframe and enumTipoGr, which cross
        /// the COM boundary as their underlying integer values.
        /// </summary>
        [DispId(0x40030003)]
        enumTipoCampoMainframe Tipo { [DispId(0x40030003), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)][param: In] set; }

        [DispId(0x40030004)]
        short Grupo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)][param: In] set; }

        [DispId(0x40030006)]
        enumTipoGr TipoGrupo { [DispId(0x40030006), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)][param: In] set; }

        [DispId(0x40030007)]
        bool UpperCase { [DispId(0x40030007), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)][param: In] set; }

        [DispId(0x40030008)]
        bool SemAcentuacao { [DispId(0x40030008), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030008)][param: In] set; }

        [DispId(0x40030009)]
        bool SemBrancos { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030009)] get; [DispId(0x40030009), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        /// <summary>
        /// QtdOcor uses a DispId from the 0x6803 family, like Index, the value accessors, PosLong,
        /// TamLong, GrupoRedefines and Ocorr, while the settings above use the 0x4003 family.
        /// Dispatch IDs must match what the component expects, so none may be renumbered.
        /// </summary>
        [DispId(0x68030000)]
        short QtdOcor { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)][param: In] set; }

        /// <summary>
        /// CampoPai is marshaled as a CMfCampo2 interface pointer, so the getter yields a runtime
        /// callable wrapper around another COM field object and the setter hands the component a
        /// reference to the object given, not a copy.
        /// </summary>
        [DispId(0x4003000D)]
        CMfCampo2 CampoPai { [DispId(0x4003000D), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; [DispId(0x4003000D), MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.Interface)] set; }

        [DispId(0x4003000E)]
        string Descricao { [DispId(0x4003000E), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x4003000E), MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Index declares only a getter, so it is read-only through this interface.
        /// </summary>
        [DispId(0x68030005)]
        short Index { [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// DispId 0 makes this indexer the COM default member, and IndexerName exposes it as
        /// get_Valor/set_Valor. The params array travels as an in/out SAFEARRAY of VARIANT, so any
        /// number of subscripts, including none, can be passed, and changes the callee makes to the
        /// array are copied back; for example, field[2, 5] sends a two-element array.
        /// </summary>
        [IndexerName("Valor"), DispId(0)]
        object this[[MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT), In, Out] params object[] pOcor] { [DispId(0), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0)][param: In, MarshalAs(UnmanagedType.Struct)] set; }

        /// <summary>
        /// C# cannot declare named properties that take parameters, so ValFull, ValTrim and ValDB
        /// appear as SpecialName get_ methods. They are called as ordinary methods with the same
        /// variable subscript array as the indexer, and each returns a VARIANT as object.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall), SpecialName][return: MarshalAs(UnmanagedType.Struct)]
        object get_ValFull([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT), In, Out] params object[] pOcor);
        /// <summary>
        /// get_ValTrim marshals pOcor exactly as get_ValFull does, since the order in which
        /// attributes are written has no effect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003), SpecialName][return: MarshalAs(UnmanagedType.Struct)]
        object get_ValTrim([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT), Out, In] params object[] pOcor);
        /// <summary>
        /// get_ValDB, like the other two value accessors, has no setter declared, so through this
        /// interface these values can only be read.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002), SpecialName][return: MarshalAs(UnmanagedType.Struct)]
        object get_ValDB([Out, In, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT)] params object[] pOcor);
        /// <summary>
        /// PosLong and TamLong are plain 32-bit ints that need no extra marshaling.
        /// </summary>
        [DispId(0x6803000A)]
        int PosLong { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000A)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000A)][param: In] set; }

        [DispId(0x68030009)]
        int TamLong { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)][param: In] set; }

        /// <summary>
        /// The GrupoRedefines getter and setter share DispId 0x6803000C and form one property on
        /// the COM side.
        /// </summary>
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_GrupoRedefines();
        /// <summary>
        /// The setter takes a ref bool, so a caller must pass a bool variable rather than a
        /// literal, and any value the component writes back is copied into that variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C), SpecialName]
        void set_GrupoRedefines([Out, In] ref bool p0);
        /// <summary>
        /// get_Ocorr takes a single 32-bit occurrence number and returns a VARIANT, unlike the
        /// indexer, which takes its subscripts as an array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)][return: MarshalAs(UnmanagedType.Struct)]
        object get_Ocorr([In] int iOcorr);
        /// <summary>
        /// set_Ocorr passes the new value by reference as an in/out VARIANT, so the caller must
        /// supply an object variable, which may hold a different value after the call.
        /// </summary>
        [SpecialName, DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Ocorr([In] int iOcorr, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object p1);
    }

    /// <summary>
    /// This interface version has its own GUID but repeats CMfCampo2___v3 member for member;
    /// writing its attributes one per line changes nothing in how the runtime binds them.
    /// </summary>
    [ComImport]
    [Guid("793C5282-9575-4117-B898-A002548F03ED")]
    [TypeLibType((short)0x10)]
    public interface CMfCampo2___v2
    {
        [DispId(0x40030000)]
        string nome
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030000)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030000)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030001)]
        short Posicao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030001)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030001)]
            [param: In]
            set;
        }

        [DispId(0x40030002)]
        short Tamanho
        {
            [DispId(0x40030002)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030002)]
            [param: In]
            set;
        }

        [DispId(0x40030003)]
        enumTipoCampoMainframe Tipo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030003)]
            get;
            [DispId(0x40030003)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x40030004)]
        short Grupo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030004)]
            get;
            [DispId(0x40030004)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(0x40030006)]
        enumTipoGr TipoGrupo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030006)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030006)]
            [param: In]
            set;
        }

        [DispId(0x40030007)]
        bool UpperCase
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030007)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030007)]
            [param: In]
            set;
        }

        [DispId(0x40030008)]
        bool SemAcentuacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030008)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030008)]
            [param: In]
            set;
        }

        [DispId(0x40030009)]
        bool SemBrancos
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x40030009)]
            get;
            [DispId(0x40030009)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(0x68030000)]
        short QtdOcor
        {
            [DispId(0x68030000)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030000)]
            [param: In]
            set;
        }

        /// <summary>
        /// As in the other version, CampoPai is typed CMfCampo2 and marshaled as an interface
        /// pointer in both directions.
        /// </summary>
        [DispId(0x4003000D)]
        CMfCampo2 CampoPai
        {
            [DispId(0x4003000D)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: MarshalAs(UnmanagedType.Interface)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x4003000D)]
            set;
        }

        [DispId(0x4003000E)]
        string Descricao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x4003000E)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x4003000E)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(0x68030005)]
        short Index
        {
            [DispId(0x68030005)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The default member keeps DispId 0 and the name Valor here too, so late-bound callers
        /// reach the same value whichever version they hold.
        /// </summary>
        [IndexerName("Valor")]
        [DispId(0)]
        object this[[In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT)] params object[] pOcor]
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.Struct)]
            [param: In]
            [DispId(0)]
            set;
        }

        /// <summary>
        /// The three value accessors keep DispIds 0x68030004, 0x68030003 and 0x68030002, as in the
        /// other version; their declaration order, not their DispIds, sets their vtable slots.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030004)]
        object get_ValFull([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT)] params object[] pOcor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        object get_ValTrim([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT), Out, In] params object[] pOcor);
        [SpecialName]
        [DispId(0x68030002)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object get_ValDB([Out, In, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_VARIANT)] params object[] pOcor);
        [DispId(0x6803000A)]
        int PosLong
        {
            [DispId(0x6803000A)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6803000A)]
            set;
        }

        [DispId(0x68030009)]
        int TamLong
        {
            [DispId(0x68030009)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(0x68030009)]
            set;
        }

        [DispId(0x6803000C)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_GrupoRedefines();
        /// <summary>
        /// As in the other version, the setter takes the bool by ref, so the caller's variable
        /// receives any value written back.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000C)]
        void set_GrupoRedefines([Out, In] ref bool p0);
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000E)]
        object get_Ocorr([In] int iOcorr);
        /// <summary>
        /// set_Ocorr occupies the last slot of this interface, so members appended after it leave
        /// every existing slot in place.
        /// </summary>
        [DispId(0x6803000E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Ocorr([In] int iOcorr, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object p1);
    }

    /// <summary>
    /// ComImport with this GUID makes the class a coclass: new CMfCampoClass() asks COM to create
    /// the object registered under that CLSID and throws COMException if none is registered.
    /// ClassInterfaceType.None stops the runtime from generating a class interface, so callers work
    /// through the implemented interfaces.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), Guid("818EA4F6-4F6A-474D-A88F-CAE292B9B877"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CMfCampoClass : _CMfCampo, CMfCampo
    {
        /// <summary>
        /// Members of a ComImport class must be extern. get_nome is forwarded under DispId
        /// 0x6803000B, a different ID from the 0x40030000 used for nome on the interfaces above,
        /// and returns the BSTR as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_nome();
        /// <summary>
        /// set_nome takes the string by ref as an in/out BSTR, so the caller passes a variable and
        /// the component may replace its contents on return.
        /// </summary>
        [DispId(0x6803000B), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_nome([Out, In, MarshalAs(UnmanagedType.BStr)] ref string p0);
    }
}
