/*
 * Imports a COM coclass implementing _CStatusImpressao and CStatusImpressao, exposing no class
 * interface of its own. Every method is extern and reaches the component through its DispId.
 * Numeric values cross as 16-bit shorts.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using VBA;
using VBRUN;

namespace ObveTra
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("F48C6349-C4E0-42AE-920F-7357CED09765")]
    [ComImport]
    public class CStatusImpressaoClass : _CStatusImpressao, CStatusImpressao
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        public virtual extern void Finaliza();

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Cancelado();

        /// <summary>
        /// iValor is a short, so the value is limited to the range -32768 to 32767; a larger count
        /// must be scaled before the call.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValorMaximoBarra([In] short iValor);

        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValorMaximoBarraTotal([In] short iValor);

        /// <summary>
        /// Both the value and the page number are shorts and input only.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValorBarra([In] short iValor, [In] short iPagina);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        public virtual extern void ValorBarraTotal([In] short iValor, [In] short iPagina);

        /// <summary>
        /// All eight parameters are in/out, so the component may replace any of them; vCurX and
        /// vCurY travel as VARIANT through UnmanagedType.Struct, and sFramesSelecionados as a
        /// SAFEARRAY.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ImprimirFrames([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oPrev, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In] [Out] ref Array sFramesSelecionados, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vCurX, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vCurY, [In] [Out] ref bool bRodape, [In] [Out] ref bool bImpSel, [In] [Out] ref object[] objFrames);
    }
}
