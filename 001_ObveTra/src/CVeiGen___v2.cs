/*
 * Declares a second COM interface with the same members, parameter types and dispatch IDs as
 * CVeiGen___v1 but a different IID, so a wrapper can be cast to it only if the COM object answers
 * that IID. Managed callers use it the same way: arguments are marshaled to VARIANT, BSTR,
 * SAFEARRAY or interface pointers according to their MarshalAs attributes, and ref parameters are
 * copied back after the call. The interfaces are separate types, so a reference typed as one is
 * not assignable to the other without a cast through the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{

/// <summary>
/// The Guid here identifies this interface on its own; matching member lists in the two interfaces
/// do not make the types interchangeable, and each cast runs its own QueryInterface.
/// </summary>
[ComImport]
[TypeLibType(TypeLibTypeFlags.FHidden)]
[Guid("089013EE-908C-11D7-AE3E-0040A70482AC")]
public interface CVeiGen___v2
{
  /// <summary>
  /// Read-only: only a getter is declared, so the GDDtrataBD object cannot be set through this
  /// interface.
  /// </summary>
  [DispId(1745027072)]
  GDDtrataBD pGDDtrataBD
  {
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    [DispId(1745027072)] get;
  }

  /// <summary>
  /// Both optional shorts are in/out references; values written by the callee replace the caller's
  /// variables.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809346)]
  [return: MarshalAs(UnmanagedType.Struct)]
  object Descricao([In] enVeiDominios sTabela,
    [In] [MarshalAs(UnmanagedType.Struct)] object vCodigo,
    [In] [Optional] [Out] ref short iIni,
    [In] [Optional] [Out] ref short iFIM);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809347)]
  void MontaComboVei([In] enVeiDominios iTabela,
    [In] [Out() ] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809348)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrMarca([In] [MarshalAs(UnmanagedType.Struct)] object dCodMarca, [In] bool MostrarCodigo = false);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809349)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrProcesso(
    [In] [MarshalAs(UnmanagedType.Struct)] object dTipoProcesso);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809350)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrServico([In] [MarshalAs(UnmanagedType.Struct)] object dCodServico);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809351)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string MotivoBaixa([In] byte iCodigo);

  /// <summary>
  /// Omitting the trailing arguments makes the compiler insert the declared defaults at the call
  /// site, so changing those defaults only takes effect once callers are recompiled.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809352)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string SituacaoVeiculo(
    [In] byte iCodigo,
    [In] byte iMotBaixa = 0,
    [In] [MarshalAs(UnmanagedType.BStr)] string sSamdBxTr = "",
    [In] [MarshalAs(UnmanagedType.BStr)] string sMunic = "",
    [In] [MarshalAs(UnmanagedType.BStr)] string sUF = "");

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809353)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string SitAtualizacaoVeiculo([In] byte iCodigo, [In] [MarshalAs(UnmanagedType.BStr)] string sMotivoPend = "");

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809354)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string SitSeguro([In] [MarshalAs(UnmanagedType.Struct)] object vCodigo, [In] bool bDevolverCodigoNaLista = false);

  /// <summary>
  /// SalvaChassi and SalvaPlaca return nothing; any failure from the component surfaces as a
  /// COMException raised from the failed HRESULT.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809355)]
  void SalvaChassi(
    [In] [MarshalAs(UnmanagedType.BStr)] string pChassi);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809356)]
  void SalvaPlaca([In] [MarshalAs(UnmanagedType.BStr)] string pPlaca);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809357)]
  [return: MarshalAs(UnmanagedType.Struct)]
  object DescrCampoAlterado(
    [In] [MarshalAs(UnmanagedType.Struct)] object vCod,
    [In] bool bMostraCodigo = false);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809358)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrTransacao(
    [In] [MarshalAs(UnmanagedType.Struct)] object dCodTransacao,
    [In] bool MostrarCodigo = false);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809359)]
  [return: MarshalAs(UnmanagedType.Struct)]
  object BloqDiesel([In] [MarshalAs(UnmanagedType.Struct)] object vCodDescr);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809360)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrOperacao([In] [MarshalAs(UnmanagedType.Struct)] object vCod);

  /// <summary>
  /// The array reference may be replaced by the callee; read sElementos after the call rather than
  /// keeping the array passed in.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809361)]
  void ListaTabela([In] enVeiDominios sTabela,
    [In] [Out() ] ref Array sElementos);

  /// <summary>
  /// Both plate methods take a VARIANT and return a BSTR, so any non-string value passed in is
  /// handed to the component as is.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809362)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string CalculaPlacaEmNumeros([In] [MarshalAs(UnmanagedType.Struct)] object placa);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809363)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string CalculaPlacaNormal(
    [In] [MarshalAs(UnmanagedType.Struct)] object PlacaEmNumeros);

  /// <summary>
  /// sLista is both input and output; the three trailing VARIANTs can be omitted, in which case
  /// Type.Missing is sent.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809365)]
  void ListaMarcas([In] [Out() ] ref Array sLista,
    [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vCodigo,
    [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vDescricao,
    [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vTipoVeic);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809367)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrItemFaturamento([In] [MarshalAs(UnmanagedType.Struct)] object dCodigo);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809369)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string AbrevCarroceria([In] [MarshalAs(UnmanagedType.Struct)] object vCodigo);

  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809372)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrRestricao([In] short iCodRestr);
}
}
