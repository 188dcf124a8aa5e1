/*
 * Declares a COM interface for an external component holding a name and its limits, a documents
 * object, an address object and their capture modes. It also declares one method that exchanges an
 * IDispatch object by reference. Every accessor is runtime-implemented and forwards to the COM
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
  /// <summary>
  /// Imported by GUID and treated as dual; the slot order of the members below must stay as
  /// declared for vtable calls to reach the right entries.
  /// </summary>
  [Guid("7F7E4B0F-8A06-4097-96EA-8A7FB602E854")]
  [TypeLibType(16)]
  [ComImport]
  public interface _prIndividuo
  {
    [DispId(1745027082)]
    bool NomeReadOnly
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027082)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027082)]
      [param: In]
      set;
    }

    /// <summary>
    /// Marshaled as a BSTR both ways; a null managed string is sent as a null BSTR.
    /// </summary>
    [DispId(1745027081)]
    string Nome
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027081)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027081)]
      [param: In]
      [param: MarshalAs(UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// A 16-bit signed value, so the range from managed code is -32768 to 32767.
    /// </summary>
    [DispId(1745027080)]
    short NomeMaxLength
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027080)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027080)]
      [param: In]
      set;
    }

    [DispId(1745027079)]
    bool DocumentosExibe
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027079)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027079)]
      [param: In]
      set;
    }

    [DispId(1745027078)]
    bool DocumentosReadOnly
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027078)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027078)]
      [param: In]
      set;
    }

    /// <summary>
    /// Getter only, returning the CPFisJur object as an interface pointer; callers change its
    /// contents through that object, not by assigning the property.
    /// </summary>
    [DispId(1745027077)]
    CPFisJur Documentos
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027077)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    /// <summary>
    /// Enum-typed, so any value of prTipoCapturaFisJur can be passed; the component decides how
    /// each is handled.
    /// </summary>
    [DispId(1745027076)]
    prTipoCapturaFisJur TipoCapturaFisJur
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027076)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027076)]
      [param: In]
      set;
    }

    [DispId(1745027075)]
    bool EnderecoExibe
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027075)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027075)]
      [param: In]
      set;
    }

    [DispId(1745027074)]
    bool EnderecoReadOnly
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027074)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027074)]
      [param: In]
      set;
    }

    /// <summary>
    /// Read-only from managed code; it yields a CPEndereco interface pointer.
    /// </summary>
    [DispId(1745027073)]
    CPEndereco Endereco
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027073)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    [DispId(1745027072)]
    prTipoCapturaEndereco TipoCapturaEndereco
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027072)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027072)]
      [param: In]
      set;
    }

    /// <summary>
    /// Uses the same DispId as prIndividuoClass.ObterImpressao; the ref IDispatch argument may be
    /// replaced by the component, and the bool result comes back from a VARIANT_BOOL.
    /// </summary>
    [DispId(1610809362)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
  }
}
