/*
 * Declares two COM interfaces that the runtime binds to existing COM objects by GUID, so no
 * managed implementation exists. Every call is forwarded by its DispId, with strings marshalled as
 * BSTR and objects as VARIANT or IDispatch. Parameters marked In and Out by ref are copied back,
 * so changes made on the COM side reach the caller.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    [TypeLibType(4304), ComImport, Guid("C8FDC255-21DF-4887-AE4F-DE00D3153751")]
    public interface _CPesoWS
    {
        /// <summary>
        /// This getter and the setter below share one DispId, so together they form a single COM
        /// property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027074)]
        bool get_EJB();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027074)]
        void set_EJB([In, Out] ref bool value);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        void TrataErro();

        /// <summary>
        /// tela crosses as an IDispatch pointer and parametros as a by-ref array, so the callee may
        /// replace either.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        bool Metodo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object tela, [In, MarshalAs(UnmanagedType.BStr)] string sMetodo, [In, Out] ref object[] parametros);
    }
    [TypeLibType(4304), ComImport, Guid("997214F1-23BD-11D7-ADEA-0040A70482AC")]
    public interface _CPlacaChassi
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809344)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string NomeArquivoHistoricos();
        /// <summary>
        /// The array is passed by reference, so the callee can fill or replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809345)]
        void CarregaPlaca([In, Out] ref Array vPlacas);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809346)]
        void GravaPlaca([In, Out, MarshalAs(UnmanagedType.Struct)] ref object vPlaca);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809347)]
        void CarregaChassi([In, Out] ref Array vChassi);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809348)]
        void GravaChassi([In, Out, MarshalAs(UnmanagedType.Struct)] ref object vChassi);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        bool ValidaPlacaBR([In, MarshalAs(UnmanagedType.BStr)] string sPlaca);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CalculaPlacaEmNumeros([In, MarshalAs(UnmanagedType.Struct)] object placa);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CalculaPlacaNormal([In, MarshalAs(UnmanagedType.Struct)] object PlacaEmNumeros);
    }
}
