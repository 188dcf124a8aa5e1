/*
 * A sealed type built on __prFisJur that adds only a public int field and an internal constructor,
 * hidden from type libraries and exposing no generated class interface to COM.
 */
using System.Diagnostics.CodeAnalysis;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Runtime.InteropServices.ComTypes;
using EvraRia;
namespace EvraRia
{
/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prFisJur_SinkHelper"]/*' />
[ClassInterface(ClassInterfaceType.None)]
[TypeLibType(TypeLibTypeFlags.FHidden)]
public sealed class __prFisJur_SinkHelper : __prFisJur
{
	
	/// <include file='in/EvraRia_SinkHelper.xml' path='docs/doc[@for="__prFisJur_SinkHelper.m_dwCookie"]/*' />
	public int m_dwCookie;

	/// <summary>
	/// Internal, so only this assembly can create instances, and m_dwCookie starts at zero.
	/// </summary>
	internal __prFisJur_SinkHelper() { this.m_dwCookie = 0; }
}
}
