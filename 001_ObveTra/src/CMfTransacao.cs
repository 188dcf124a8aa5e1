/*
 * Declares COM interop for a component that lays out fixed-width mainframe records and converts
 * between a record string and collections of named fields. _CMfTransacao lists the calls and their
 * DispIds. CMfTransacao has the same GUID and points at CMfTransacaoClass through CoClass, so `new
 * CMfTransacao()` in C# creates that coclass. Every member is an extern InternalCall, and the
 * runtime forwards each call to the registered COM server. Field and group definitions pass the
 * record position lposreg by ref, so a chain of calls shares one running offset that each call can
 * advance.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of CMfTransacao, the layout of a mainframe record (fixed-width fields of a
    /// transaction's input and output), with the members its callers use; the arguments follow
    /// JalsaRia's CTransMainframe, which forwards its own. No type library of it is in the tree,
    /// so the GUIDs and the DispIds are given here.
    /// </summary>
    [ComImport, Guid("CF429E04-13E4-4CEF-AAA3-16BADA8F136B"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CMfTransacao
    {
        /// <summary>
        /// Both collections travel as IDispatch, so any COM object can be passed as object. The
        /// three flags default to true, false and false, and those defaults are compiled into
        /// callers that omit them.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineTransacao([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey, [In, MarshalAs(UnmanagedType.IDispatch)] object Cp_in, [In, MarshalAs(UnmanagedType.IDispatch)] object Cp_out, [In] bool bDefineHeader = true, [In] bool bEntradaBinaria = false, [In] bool bSaidaBinaria = false);

        /// <summary>
        /// Takes the same key and input and output objects as DefineTransacao, but has none of its
        /// flags.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineHeader90([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey, [In, MarshalAs(UnmanagedType.IDispatch)] object Cin, [In, MarshalAs(UnmanagedType.IDispatch)] object Cout);

        /// <summary>
        /// Adds a field of lTam positions at lposreg to the collection and moves lposreg past it.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineCampos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);

        /// <summary>
        /// Same parameter list and marshalling as DefineCampos2. Because sClasse and lposreg are by
        /// ref, the component can replace the caller's collection reference and move the caller's
        /// position.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void ReDefineCampos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);

        /// <summary>
        /// iGrupo is by ref and marshalled as a VARIANT, so the component can hand back a group
        /// value in it. iQtdOcor is a 16-bit short, so a count above 32767 cannot be passed.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);

        /// <summary>
        /// Same shape as DefineGrupo. The first parameter is named sClasse but is still an
        /// IDispatch object, not a string.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void ReDefineGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);

        /// <summary>
        /// The parameter order differs from DefineGrupo, with iGrupo before lposreg here. Swapping
        /// them does not compile, since one is ref object and the other is ref int.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void EncerraGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oClasse, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, Out] ref int lposreg);

        /// <summary>
        /// A new, empty collection of fields, keyed by field name.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object NewCollection();

        /// <summary>
        /// Parses the record into the fields of the transaction's output collection.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void StringToCampo([In, MarshalAs(UnmanagedType.IDispatch)] object oTransacao, [In, MarshalAs(UnmanagedType.BStr)] string sEntrada);

        /// <summary>
        /// Writes the fields of the transaction's input collection as one record.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CampoToString([In, MarshalAs(UnmanagedType.IDispatch)] object oTransacao);

        /// <summary>
        /// Read-only value supplied by the component. The property and its getter carry the same
        /// DispId, so late-bound and early-bound reads reach the same member.
        /// </summary>
        [DispId(0x68030000)]
        int SIZE_NOVO_HDR_IN { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// Read-only counterpart of SIZE_NOVO_HDR_IN, declared the same way.
        /// </summary>
        [DispId(0x68030001)]
        int SIZE_NOVO_HDR_OUT { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    /// <summary>
    /// Adds no members. It exists so the CoClass attribute lets C# code write `new` on an interface
    /// type and get a CMfTransacaoClass instance.
    /// </summary>
    [ComImport, Guid("CF429E04-13E4-4CEF-AAA3-16BADA8F136B"), CoClass(typeof(CMfTransacaoClass))]
    public interface CMfTransacao : _CMfTransacao
    {
    }

    /// <summary>
    /// Constructing this class activates the COM object by its CLSID, and activation fails if the
    /// server is not registered. ClassInterfaceType.None means calls go through the listed
    /// interfaces, not a generated class interface.
    /// </summary>
    [ComImport, Guid("35D56963-07AB-4A8E-A203-7B466D125A69"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CMfTransacaoClass : _CMfTransacao, CMfTransacao
    {
        /// <summary>
        /// Each extern here mirrors the interface member with the same DispId and signature. The
        /// runtime supplies the body, which is what MethodCodeType.Runtime marks. A mismatch in
        /// DispId or parameters between the class and the interface sends calls to a different
        /// member.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DefineTransacao([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey, [In, MarshalAs(UnmanagedType.IDispatch)] object Cp_in, [In, MarshalAs(UnmanagedType.IDispatch)] object Cp_out, [In] bool bDefineHeader = true, [In] bool bEntradaBinaria = false, [In] bool bSaidaBinaria = false);

        /// <summary>
        /// Mirrors DefineHeader90 on the interface.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DefineHeader90([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey, [In, MarshalAs(UnmanagedType.IDispatch)] object Cin, [In, MarshalAs(UnmanagedType.IDispatch)] object Cout);

        /// <summary>
        /// Callers that pass arguments by position must follow this order. sDescricao defaults to
        /// an empty string, bUpperCase and bSemAcentuacao to true, and bSemBrancos to false.
        /// iGrupo's default of 0 is marshalled as an integer VARIANT.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DefineCampos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);

        /// <summary>
        /// Mirrors ReDefineCampos, with the same defaults as DefineCampos2.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void ReDefineCampos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);

        /// <summary>
        /// Mirrors DefineGrupo. iQtdOcor stays a short here as well.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DefineGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);

        /// <summary>
        /// Mirrors ReDefineGrupo.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void ReDefineGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);

        /// <summary>
        /// Mirrors EncerraGrupo, keeping its iGrupo-then-lposreg order.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void EncerraGrupo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oClasse, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, Out] ref int lposreg);

        /// <summary>
        /// The result comes back as an IDispatch-backed object. Its members are reached only
        /// through late binding or a cast to an interface the object supports.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object NewCollection();

        /// <summary>
        /// sEntrada is marshalled as a BSTR, which is UTF-16. Any conversion to the mainframe
        /// character set happens inside the component.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void StringToCampo([In, MarshalAs(UnmanagedType.IDispatch)] object oTransacao, [In, MarshalAs(UnmanagedType.BStr)] string sEntrada);

        /// <summary>
        /// The BSTR returned by the component is converted into a .NET string.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CampoToString([In, MarshalAs(UnmanagedType.IDispatch)] object oTransacao);

        /// <summary>
        /// The extern property on the class reads the same DispId as the interface property.
        /// </summary>
        [DispId(0x68030000)]
        public virtual extern int SIZE_NOVO_HDR_IN { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] get; }

        /// <summary>
        /// Mirrors SIZE_NOVO_HDR_OUT on the interface.
        /// </summary>
        [DispId(0x68030001)]
        public virtual extern int SIZE_NOVO_HDR_OUT { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] get; }
    }
}
