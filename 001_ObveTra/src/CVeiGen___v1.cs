/*
 * Declares a COM interface through which managed code calls into an unmanaged component: a
 * read-only property that hands out a GDDtrataBD interface, and methods that take codes, plate or
 * chassis strings, and return text or VARIANT results, or fill arrays and combo objects. Calls go
 * through the runtime-callable wrapper, which marshals each argument to the COM type named in its
 * MarshalAs attribute and back again for ref parameters. No state is kept on the managed side; any
 * state lives in the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{

/// <summary>
/// ComImport with this Guid means there is no managed body: casting a COM object to this type
/// succeeds only if that object answers QueryInterface for this exact IID. Members are bound by
/// slot order, so reordering, inserting or removing members shifts every later call.
/// </summary>
[ComImport]
[TypeLibType(TypeLibTypeFlags.FHidden)]
[Guid("4FD211D3-3472-11D7-ADFC-0040A70482AC")]
public interface CVeiGen___v1
{
  /// <summary>
  /// The getter repeats the property's DispId so late-bound and early-bound access reach the same
  /// member. The result is marshaled as a COM interface pointer and wrapped in a managed wrapper.
  /// </summary>
  [DispId(1745027072)]
  GDDtrataBD pGDDtrataBD
  {
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    [DispId(1745027072)] get;
  }

  /// <summary>
  /// vCodigo and the result travel as VARIANTs, so the caller may pass any type the component
  /// accepts. iIni and iFIM are in/out, so the callee may overwrite both shorts.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809346)]
  [return: MarshalAs(UnmanagedType.Struct)]
  object Descricao([In] enVeiDominios sTabela,
    [In] [MarshalAs(UnmanagedType.Struct)] object vCodigo,
    [In] [Optional] [Out] ref short iIni,
    [In] [Optional] [Out] ref short iFIM);

  /// <summary>
  /// oCombo goes over as an IDispatch pointer by reference, so the callee can work on the passed
  /// object late-bound and may also replace the reference the caller holds.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809347)]
  void MontaComboVei([In] enVeiDominios iTabela,
    [In] [Out() ] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo);

  /// <summary>
  /// The default for MostrarCodigo is compiled into each calling assembly, so changing it here has
  /// no effect until callers are rebuilt.
  /// </summary>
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
  /// Only iCodigo is required; the four trailing arguments fall back to the declared defaults when
  /// omitted, and the three strings cross as BSTRs.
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
  /// sElementos crosses as a SAFEARRAY passed by reference, so after the call the caller must read
  /// the variable again, since the callee may have swapped in a different array.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809361)]
  void ListaTabela([In] enVeiDominios sTabela,
    [In] [Out() ] ref Array sElementos);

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
  /// When any of the three optional VARIANT arguments is left out, C# passes Type.Missing, which
  /// reaches COM as a "parameter not found" VARIANT rather than as null.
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

  /// <summary>
  /// iCodRestr is a 16-bit signed short, so codes above 32767 cannot be passed.
  /// </summary>
  [MethodImpl(MethodImplOptions.InternalCall)]
  [DispId(1610809372)]
  [return: MarshalAs(UnmanagedType.BStr)]
  string DescrRestricao([In] short iCodRestr);
}

}
