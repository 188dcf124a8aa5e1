/*
 * Declares a COM interface through which managed code reaches an external component, with no
 * managed state of its own. Its default member returns a CPFisJur object. Two properties read and
 * write a prTipoCapturaFisJur value and an Enabled flag. Its methods forward straight to the COM
 * object.
 */
namespace EvraRia
{
	using System;
	using System.Runtime.InteropServices;
	using System.Reflection;
	using System.Runtime.CompilerServices;

	[ComImport]
	[Guid("A6EBF2BE-B2C9-47E8-8825-98697FF48313")]
	[DefaultMember("pFisJur")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface prFisJur___v1
	{
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();
		/// <summary>
		/// DispId 0 makes pFisJur the dispatch default value, matching the DefaultMember attribute,
		/// so late-bound callers reach it without naming it.
		/// </summary>
		[DispId(0)]
		CPFisJur pFisJur
		{
			[DispId(0)]
			[TypeLibFunc((short)1024)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		[DispId((int)1745027073u)]
		prTipoCapturaFisJur TipoCapturaFisJur
		{
			[DispId((int)1745027073u)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId((int)1745027073u)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId((int)1745027072u)]
		bool Enabled
		{
			[DispId((int)1745027072u)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId((int)1745027072u)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId((int)1610809353u)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void LimpaInformacoes();
		/// <summary>
		/// oObjImpressao goes both ways as an IDispatch, so the component may replace the caller's
		/// object; success or failure comes back separately as the bool result.
		/// </summary>
		[DispId((int)1610809361u)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ObterImpressao([In][MarshalAs(UnmanagedType.IDispatch)][Out] ref object oObjImpressao);
	}
}
