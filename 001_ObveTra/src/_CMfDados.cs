/*
 * Lets .NET code declare a record layout of named fields and repeated groups, then read, write and
 * convert its values. DefineCampos, DefineGrupo and EncerraGrupo pass lposreg by reference, so the
 * caller's running position is whatever the component leaves in it after each call; that same
 * variable should be passed to the next definition. The Valor accessors then address a field by
 * name and optional occurrence. StringToCampo and CampoToString move the whole record between the
 * field values and a single string.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of CMfDados, written from CMfDadosClass's methods (its properties stay
    /// get_/set_ methods, as in the class). No type library of it is in the tree, so the GUID is
    /// given here.
    /// </summary>
    [ComImport, Guid("981F0293-AD73-4A3B-810D-0A2441F6D1ED"), TypeLibType((short) 0x10)]
    public interface _CMfDados
    {
        /// <summary>
        /// DefineHeaderOUT and DefineHeaderIN each take only a message key and have separate
        /// DispIds.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineHeaderOUT([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineHeaderIN([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey);
        /// <summary>
        /// iGrupo is a by-ref VARIANT whose default is the 16-bit 0, so a C# int passed in arrives
        /// as a 32-bit value instead. eTipo crosses as the enum's integer, PIC_NUM 0 or PIC_ALFA 1.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineCampos([In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, DefaultParameterValue((short) 0), Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);
        /// <summary>
        /// EncerraGrupo takes the same iGrupo and lposreg pair, but with iGrupo first, so the two
        /// calls pass them in opposite orders.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void DefineGrupo([In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        void EncerraGrupo([In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, Out] ref int lposreg);
        /// <summary>
        /// The getter and setter share DispId 0x68030004 and are told apart by invoke kind.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Mensagem();
        /// <summary>
        /// Because the setter's string is by reference, a C# caller must pass a variable, not a
        /// literal.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Mensagem([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// The field name and occurrence are both by reference, so the caller's variables are
        /// exposed to whatever the component writes back into them.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Valor([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        /// <summary>
        /// The value to store comes last, after the name and occurrence, which is the order of a
        /// COM indexed property put.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Valor([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object p2);
        /// <summary>
        /// ValTrim and ValDB have no set_ counterpart, so any change goes through set_Valor.
        /// </summary>
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValTrim([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValDB([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        /// <summary>
        /// oTransacao is marshalled as IDispatch, so the object passed must be one COM can reach
        /// through IDispatch.
        /// </summary>
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void StringToCampo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oTransacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEntrada);
        /// <summary>
        /// Both flags default to false and are by reference, so a C# caller that supplies them must
        /// pass bool variables.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CampoToString([In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX, [In, Out, Optional, DefaultParameterValue(false)] ref bool bDadosBin);
    }
}
