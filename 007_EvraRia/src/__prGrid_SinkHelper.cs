/*
 * Forwards every call on its eight public methods to the delegate stored in the matching
 * m_...Delegate field, so handlers are attached by assigning those public fields. Each method
 * reads its own field through a null-conditional call, so an unassigned field turns that method
 * into a no-op. Parameters declared by ref travel to the handler and back, which is how a handler
 * can veto an action through Cancel or rewrite a value the caller then sees. The methods share no
 * state with each other, and this class only sets m_dwCookie to zero and never reads it.
 */
using System.Diagnostics.CodeAnalysis;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Runtime.InteropServices.ComTypes;
using EvraRia;
namespace EvraRia
{
/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper"]/*' />
[ClassInterface(ClassInterfaceType.None)]
[TypeLibType(TypeLibTypeFlags.FHidden)]
public sealed class __prGrid_SinkHelper : __prGrid
{
	
	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_dwCookie"]/*' />
	public int m_dwCookie;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_HabilitaMenuDelegate"]/*' />
	public __prGrid_HabilitaMenuEventHandler m_HabilitaMenuDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.HabilitaMenu"]/*' />
	public void HabilitaMenu()
	{
	// The null-conditional call reads the field once, so with no handler assigned it returns
	// without effect, and a field cleared in the meantime cannot cause a null dereference here.
	m_HabilitaMenuDelegate?.Invoke();
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_MenuClickDelegate"]/*' />
	public __prGrid_MenuClickEventHandler m_MenuClickDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.MenuClick"]/*' />
	public void MenuClick(ref string Item)
	{
	// Item is passed by ref, so a handler that assigns it changes the string the caller holds
	// after MenuClick returns, and with no handler it comes back unchanged.
	m_MenuClickDelegate?.Invoke(ref Item);
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AntesdeExibirControleDelegate"]/*' />
	public __prGrid_AntesdeExibirControleEventHandler m_AntesdeExibirControleDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AntesdeExibirControle"]/*' />
	public void AntesdeExibirControle(int CodColuna, ref ColunaGrid Coluna, ref object Valor, ref bool Cancel)
	{
	// Coluna, Valor and Cancel flow back to the caller, so a handler that sets Cancel to true
	// leaves Cancel true when AntesdeExibirControle returns, while CodColuna is a copy and changes
	// to it stay inside the handler.
	m_AntesdeExibirControleDelegate?.Invoke(CodColuna, ref Coluna, ref Valor, ref Cancel);
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AntesdeAlterarCelulaDelegate"]/*' />
	public __prGrid_AntesdeAlterarCelulaEventHandler m_AntesdeAlterarCelulaDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AntesdeAlterarCelula"]/*' />
	public void AntesdeAlterarCelula(ref CelulaGrid Cel, object NovoVal, ref bool Cancel)
	{
	// NovoVal is passed by value while Cel and Cancel are by ref, so a handler can inspect the
	// proposed value and report a veto through Cancel but cannot replace NovoVal for the caller.
	m_AntesdeAlterarCelulaDelegate?.Invoke(ref Cel, NovoVal, ref Cancel);
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AposAlterarCelulaDelegate"]/*' />
	public __prGrid_AposAlterarCelulaEventHandler m_AposAlterarCelulaDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AposAlterarCelula"]/*' />
	public void AposAlterarCelula(ref CelulaGrid Cel, object ValorAntigo)
	{
	// ValorAntigo arrives as a copy, so only Cel can be altered for the caller.
	m_AposAlterarCelulaDelegate?.Invoke(ref Cel, ValorAntigo);
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AdicionouLinhaDelegate"]/*' />
	public __prGrid_AdicionouLinhaEventHandler m_AdicionouLinhaDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AdicionouLinha"]/*' />
	public void AdicionouLinha(int CodLinha)
	{
	// CodLinha is forwarded exactly as received, with no range check on this side.
	m_AdicionouLinhaDelegate?.Invoke(CodLinha);
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AlterouSelecaoDelegate"]/*' />
	public __prGrid_AlterouSelecaoEventHandler m_AlterouSelecaoDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AlterouSelecao"]/*' />
	public void AlterouSelecao()
	{
	// Nothing is passed or returned, so the handler learns only that the call happened.
	m_AlterouSelecaoDelegate?.Invoke();
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.m_AntesdeImprimirDelegate"]/*' />
	public __prGrid_AntesdeImprimirEventHandler m_AntesdeImprimirDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prGrid_SinkHelper.AntesdeImprimir"]/*' />
	public void AntesdeImprimir(ref object Objeto)
	{
	// If several handlers are combined in the delegate, each runs in order and sees Objeto as the
	// previous one left it, and the caller receives the last value written.
	m_AntesdeImprimirDelegate?.Invoke(ref Objeto);
	}

	/// <summary>
	/// Internal, so only this assembly can create instances, and every delegate field starts null
	/// to match the runtime defaults, so all eight methods do nothing until handlers are assigned.
	/// </summary>
	internal __prGrid_SinkHelper() { this.m_dwCookie = 0; this.m_HabilitaMenuDelegate = null; this.m_MenuClickDelegate = null; this.m_AntesdeExibirControleDelegate = null; this.m_AntesdeAlterarCelulaDelegate = null; this.m_AposAlterarCelulaDelegate = null; this.m_AdicionouLinhaDelegate = null; this.m_AlterouSelecaoDelegate = null; this.m_AntesdeImprimirDelegate = null;}
}
}
