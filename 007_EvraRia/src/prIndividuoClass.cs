/*
 * Imports a COM class that exposes _prIndividuo, prIndividuo and the __prIndividuo_Event source
 * interface. Its single declared method is runtime-implemented.
 */
using EvraRia;
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
  [ClassInterface(ClassInterfaceType.None)]
  [Guid("E53D4154-77FE-4B83-A5C5-BCEEB9402DF6")]
  [ComSourceInterfaces("EvraRia.__prIndividuo\0\0")]
  [TypeLibType(32)]
  [ComImport]
  public class prIndividuoClass : _prIndividuo, prIndividuo, __prIndividuo_Event
  {
    [DispId(1610809362)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
  }
}
