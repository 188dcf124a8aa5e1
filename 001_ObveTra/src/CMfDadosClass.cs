/*
 * Declares a COM class whose methods have no managed body: the runtime forwards each call to the
 * COM object registered under the GUID, using the DispId shown. Callers describe fields by name,
 * length, type and position with DefineCampos, and bracket repeated fields between DefineGrupo and
 * EncerraGrupo. The same position counter and group value are passed by reference through these
 * calls. Values are then read or written by field name and occurrence. StringToCampo and
 * CampoToString move data between the fields and one string.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterface value 0 is ClassInterfaceType.None, so no class interface is generated and
    /// callers bind through the implemented interfaces; TypeLibType 2 marks the class as creatable.
    /// </summary>
    [ComImport, ComConversionLoss, Guid("0B549A37-232A-4F14-BE06-DDFF530FB135"), ClassInterface((short) 0), TypeLibType((short) 2)]
    public class CMfDadosClass : _CMfDados, CMfDados
    {
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DefineHeaderOUT([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DefineHeaderIN([In, MarshalAs(UnmanagedType.BStr)] string sMsgKey);
        /// <summary>
        /// lposreg and iGrupo are marshalled in both directions, so whatever the COM side writes
        /// back lands in the caller's variables; reusing those variables in the next DefineCampos,
        /// DefineGrupo or EncerraGrupo call carries the values forward. When omitted, bUpperCase
        /// and bSemAcentuacao default to true, bSemBrancos to false, bGrupo to false and iGrupo to
        /// short 0.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DefineCampos([In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In] int lTam, [In] enumTipoCampoMainframe eTipo, [In, Out] ref int lposreg, [Optional, In, DefaultParameterValue(false)] bool bGrupo, [Optional, In, DefaultParameterValue((short) 0), Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, MarshalAs(UnmanagedType.BStr)] string sDescricao = "", [In] bool bUpperCase = true, [In] bool bSemAcentuacao = true, [In] bool bSemBrancos = false);
        /// <summary>
        /// iQtdOcor is a short, matching the QtdOcor property on the field interface.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DefineGrupo([In, MarshalAs(UnmanagedType.BStr)] string sCampo, [In, Out] ref int lposreg, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In] short iQtdOcor);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void EncerraGrupo([In, Out, MarshalAs(UnmanagedType.Struct)] ref object iGrupo, [In, Out] ref int lposreg);
        /// <summary>
        /// get_Mensagem and set_Mensagem share one DispId, so together they are the getter and
        /// setter of a single COM property exposed as two methods.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Mensagem();
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Mensagem([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// DispId 0 makes Valor the COM default member; the optional Ocor is a VARIANT that
        /// defaults to short 0 when not passed.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Valor([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        /// <summary>
        /// The last argument, p2, is the value being assigned; the field name and occurrence come
        /// first in the same order as get_Valor.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Valor([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object p2);
        /// <summary>
        /// ValTrim and ValDB have getters only here, so they are read-only views of a field.
        /// </summary>
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_ValTrim([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_ValDB([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampo, [Optional, In, Out, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 0)] ref object Ocor);
        /// <summary>
        /// oTransacao is marshalled as IDispatch, so the COM side can only reach it through late
        /// binding.
        /// </summary>
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void StringToCampo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oTransacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEntrada);
        /// <summary>
        /// Both flags default to false and are passed by reference.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CampoToString([In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX, [In, Out, Optional, DefaultParameterValue(false)] ref bool bDadosBin);
    }
}
