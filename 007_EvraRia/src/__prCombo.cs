/*
 * Declares late-bound COM dispatch interfaces for the __prCombo, __prCommand, __prData,
 * __prEndereco and __prGrid components. Each interface is paired with ComVisible(false) delegates,
 * one per member, whose parameter lists repeat that member's signature and marshalling. Every
 * interface uses InterfaceType 2 (ComInterfaceType.InterfaceIsIDispatch), so calls reach a member
 * through IDispatch by its DispId, not by declaration order. By-reference parameters are marked In
 * and Out, so a value changed on the managed side is marshalled back to the COM caller when the
 * call returns.
 */
namespace EvraRia
{
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;


	/// <summary>
	/// Dispatch interface with fifteen members carrying DispIds 1 through 15. ComImport and the
	/// Guid bind it to the existing COM interface, so the Guid and every DispId must stay unchanged
	/// or dispatched calls will no longer find their member.
	/// </summary>
	[ComImport, Guid("59A2E8F5-4BF1-44DB-B8B2-4F18AF673DA6"), TypeLibType((short)4240), InterfaceType((short)2)]
	public interface __prCombo
	{
		/// <summary>
		/// InternalCall leaves the method body to the runtime's COM interop layer; every member in
		/// this file carries the same attribute pair.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Click();

		[DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void DblClick();

		[DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyPress([In, Out] ref short KeyAscii);

		[DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyUp([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseDown([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

		[DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseMove([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

		[DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseUp([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

		[DispId(15), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ObtemTrataBD([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oTrataBD);

		[DispId(9), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Change();

		[DispId(10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void DropDown();

		[DispId(11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Show();

		[DispId(12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Resize();

		[DispId(13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Paint();

		[DispId(14), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Hide();
	}

	/// <summary>
	/// ComVisible(false) keeps these delegates out of COM type export. Each one takes exactly the
	/// parameters and marshalling attributes of the __prCombo member it is named after, so the two
	/// must be changed together.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prCombo_ChangeEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_ClickEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_DblClickEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_DropDownEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_HideEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __prCombo_KeyPressEventHandler([In, Out] ref short KeyAscii);

	[ComVisible(false)]
	public delegate void __prCombo_KeyUpEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __prCombo_MouseDownEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __prCombo_MouseMoveEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __prCombo_MouseUpEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	/// <summary>
	/// Keeps the IDispatch marshalling of the DispId 15 member so the object is passed in the same
	/// form.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prCombo_ObtemTrataBDEventHandler([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oTrataBD);

	[ComVisible(false)]
	public delegate void __prCombo_PaintEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_ResizeEventHandler();

	[ComVisible(false)]
	public delegate void __prCombo_ShowEventHandler();

	/// <summary>
	/// Dispatch interface with eight members, DispIds 1 through 8. It reuses the keyboard and mouse
	/// signatures of __prCombo and adds ValidaClick ahead of Click.
	/// </summary>
	[ComImport, Guid("99FCC446-8908-49DC-BF44-B05C6D81D3B3"), TypeLibType((short)4240), InterfaceType((short)2)]
	public interface __prCommand
	{
		[DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ValidaClick([In, Out] ref bool bCancelaClick);

		/// <summary>
		/// TypeLibFunc 512 is TypeLibFuncFlags.FUiDefault, marking Click as the default member for
		/// user interfaces; no other member in the file carries this attribute.
		/// </summary>
		[TypeLibFunc((short)512), DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Click();

		[DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyPress([In, Out] ref short KeyAscii);

		[DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyUp([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseDown([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

		[DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseMove([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

		[DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MouseUp([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);
	}

	/// <summary>
	/// One delegate per __prCommand member, eight in all, each matching that member's parameter
	/// list and marshalling.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prCommand_ClickEventHandler();

	[ComVisible(false)]
	public delegate void __prCommand_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __prCommand_KeyPressEventHandler([In, Out] ref short KeyAscii);

	[ComVisible(false)]
	public delegate void __prCommand_KeyUpEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __prCommand_MouseDownEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __prCommand_MouseMoveEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __prCommand_MouseUpEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __prCommand_ValidaClickEventHandler([In, Out] ref bool bCancelaClick);

	/// <summary>
	/// Dispatch interface of five members, DispIds 1 through 5. KeyPress and KeyDown use the same
	/// by-reference 16-bit parameters as the combo and command interfaces, while Change, Click and
	/// Invalid carry no data.
	/// </summary>
	[ComImport, Guid("9B7CBCFA-089D-40B2-93A7-DE5B7BD4BA82"), TypeLibType((short)4240), InterfaceType((short)2)]
	public interface __prData
	{
		[DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Change();

		[DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyPress([In, Out] ref short KeyAscii);

		[DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Click();

		[DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Invalid();
	}

	/// <summary>
	/// One delegate for each of the five __prData members, with matching signatures.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prData_ChangeEventHandler();

	[ComVisible(false)]
	public delegate void __prData_ClickEventHandler();

	[ComVisible(false)]
	public delegate void __prData_InvalidEventHandler();

	[ComVisible(false)]
	public delegate void __prData_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __prData_KeyPressEventHandler([In, Out] ref short KeyAscii);

	/// <summary>
	/// Dispatch interface with a single parameterless member at DispId 1.
	/// </summary>
	[ComImport, Guid("526397E9-BFAE-4192-B9C4-889F9EA9AF2F"), TypeLibType((short)4240), InterfaceType((short)2)]
	public interface __prEndereco
	{
		[DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void EntradaOK();
	}

	[ComVisible(false)]
	public delegate void __prEndereco_EntradaOKEventHandler();

	/// <summary>
	/// Grid dispatch interface with eight members; DispIds 7 and 8 are declared first, which
	/// binding by DispId makes harmless. Both Antesde members that change or show a control pass
	/// Cancela by reference, and the cell-change pair hands over a cell value as a VARIANT.
	/// </summary>
	[ComImport, InterfaceType((short)2), Guid("AA1ADA01-D543-47F6-A1AB-E07B1A800F4A"), TypeLibType((short)4240)]
	public interface __prGrid
	{
		[DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void HabilitaMenu();

		/// <summary>
		/// sMenu is marshalled as a BSTR and passed by reference, so a reassigned string is
		/// converted back to a BSTR for the caller.
		/// </summary>
		[DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void MenuClick([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMenu);

		/// <summary>
		/// Linha is input only; Coluna (a ColunaGrid), Controle (an IDispatch reference) and
		/// Cancela (a bool) are all written back to the caller after the call.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AntesdeExibirControle([In] int Linha, [In, Out]  ref ColunaGrid Coluna, [In, Out]  [MarshalAs(UnmanagedType.IDispatch)] ref object Controle, [In, Out] ref bool Cancela);

		/// <summary>
		/// MarshalAs Struct marshals ValorNovo as a COM VARIANT, so any value the caller supplies
		/// arrives boxed as an object. It is In only, so changes to it are not returned, unlike
		/// Celula and Cancela.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AntesdeAlterarCelula([In, Out] ref CelulaGrid Celula, [In, MarshalAs(UnmanagedType.Struct)] object ValorNovo, [In, Out] ref bool Cancela);

		/// <summary>
		/// ValorAnterior is likewise an In-only VARIANT, while Celula stays in-out.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AposAlterarCelula([In, Out] ref CelulaGrid Celula, [In, MarshalAs(UnmanagedType.Struct)] object ValorAnterior);

		/// <summary>
		/// Linha is a 32-bit int passed by value, so nothing returns to the caller through it.
		/// </summary>
		[DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AdicionouLinha([In] int Linha);

		[DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AlterouSelecao();

		/// <summary>
		/// prLista crosses as an IDispatch reference and can be replaced on the managed side before
		/// it returns to the caller.
		/// </summary>
		[DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AntesdeImprimir([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object prLista);
	}

	/// <summary>
	/// Eight delegates, one per __prGrid member, each copying that member's parameters including
	/// the Struct, IDispatch and BStr marshalling; any signature change to the interface needs the
	/// same change here.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prGrid_AdicionouLinhaEventHandler([In] int Linha);

	[ComVisible(false)]
	public delegate void __prGrid_AlterouSelecaoEventHandler();

	/// <summary>
	/// ValorNovo keeps the Struct marshalling so it arrives as the same VARIANT form as in
	/// AntesdeAlterarCelula.
	/// </summary>
	[ComVisible(false)]
	public delegate void __prGrid_AntesdeAlterarCelulaEventHandler([In, Out] ref CelulaGrid Celula, [In, MarshalAs(UnmanagedType.Struct)] object ValorNovo, [In, Out] ref bool Cancela);

	[ComVisible(false)]
	public delegate void __prGrid_AntesdeExibirControleEventHandler([In] int Linha, [In, Out] ref ColunaGrid Coluna, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Controle, [In, Out] ref bool Cancela);

	[ComVisible(false)]
	public delegate void __prGrid_AntesdeImprimirEventHandler([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object prLista);

	[ComVisible(false)]
	public delegate void __prGrid_AposAlterarCelulaEventHandler([In, Out] ref CelulaGrid Celula, [In, MarshalAs(UnmanagedType.Struct)] object ValorAnterior);

	[ComVisible(false)]
	public delegate void __prGrid_HabilitaMenuEventHandler();

	[ComVisible(false)]
	public delegate void __prGrid_MenuClickEventHandler([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMenu);
}
