/*
 * Forwards each of its three public methods to the delegate in the matching public field, doing
 * nothing when that field is null. Change and Click carry no data, while KeyPress passes KeyAscii
 * by ref so a handler can alter the key code before the caller reads it back.
 */
using System.Diagnostics.CodeAnalysis;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Runtime.InteropServices.ComTypes;
using EvraRia;
namespace EvraRia
{
/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper"]/*' />
[TypeLibType(TypeLibTypeFlags.FHidden)]
[ClassInterface(ClassInterfaceType.None)]
public sealed class __prVeiObservacao_SinkHelper : __prVeiObservacao
{
	
	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.m_dwCookie"]/*' />
	public int m_dwCookie;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.m_ChangeDelegate"]/*' />
	public __prVeiObservacao_ChangeEventHandler m_ChangeDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.Change"]/*' />
	public void Change()
	{
	// The field is read once by the null-conditional call, so assigning m_ChangeDelegate is the
	// only way for Change to have any effect.
	m_ChangeDelegate?.Invoke();
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.m_ClickDelegate"]/*' />
	public __prVeiObservacao_ClickEventHandler m_ClickDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.Click"]/*' />
	public void Click()
	{
	// Like Change, Click forwards no arguments, so its handler learns only that the call happened.
	m_ClickDelegate?.Invoke();
	}

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.m_KeyPressDelegate"]/*' />
	public __prVeiObservacao_KeyPressEventHandler m_KeyPressDelegate;

	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prVeiObservacao_SinkHelper.KeyPress"]/*' />
	public void KeyPress(ref short KeyAscii)
	{
	// A handler that writes KeyAscii, for example setting it to 0, leaves that value in the
	// caller's variable when KeyPress returns, and with no handler the value comes back unchanged.
	m_KeyPressDelegate?.Invoke(ref KeyAscii);
	}

	/// <summary>
	/// Internal constructor that sets m_dwCookie to zero and all three delegate fields to null, so
	/// calls are ignored until a handler is assigned.
	/// </summary>
	internal __prVeiObservacao_SinkHelper() { this.m_dwCookie = 0; this.m_ChangeDelegate = null; this.m_ClickDelegate = null; this.m_KeyPressDelegate = null;}
}
}
