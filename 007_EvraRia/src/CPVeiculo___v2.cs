/*
 * Gives managed code typed access to a dual COM interface whose members have no C# bodies: every
 * property access and method call is forwarded to an external COM object and marshaled across the
 * interop boundary. Callers hold an object that implements the interface, read and write its
 * string, short, int, byte and bool properties, and call Selecionar, Localizar, MostraTela, Limpa
 * and their numbered variants. Further CPVeiculo objects are read through the short-indexed
 * ItemLista indexer. Every property has both get and set except IndUsuarioComPrivilegio,
 * QtdItensLista and the indexer, which are get-only. Each member's DispId serves late-bound
 * IDispatch calls, while declaration order fixes the vtable slot of every early-bound call, so
 * neither may change.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
/// <summary>
/// This GUID is the interface ID. Casting a COM object to this interface makes the runtime call
/// QueryInterface with it, and the cast throws InvalidCastException when the object does not
/// support that ID.
/// </summary>
[Guid("EC577BBA-5363-4DCB-B2B9-F1F6C4E18546")]
[TypeLibType(TypeLibTypeFlags.FDual)]
[ComImport]
public interface CPVeiculo___v2
{
    /// <summary>
    /// Late-bound callers find this property by its DispId, and the same number is repeated on both
    /// accessors. Early-bound callers use slot position: Aviso's getter is slot 7 and its setter
    /// slot 8. Moving, inserting or removing any member shifts every later slot and sends calls to
    /// the wrong method.
    /// </summary>
    [DispId(1073938434)]
    string Aviso
    {
// The COM object returns a BSTR. The marshaler copies it into a managed string and frees the BSTR,
// so the caller owns nothing unmanaged afterwards.
[DispId(1073938434)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
// The value is copied into a new BSTR for the duration of the call only. Because the parameter is
// In, nothing is copied back into the caller's string.
[DispId(1073938434)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// A short travels as a 16-bit signed value (VT_I2), so it must lie between -32768 and 32767.
    /// In an unchecked context (short)40000 becomes -25536 before it is sent, because 40000 - 65536
    /// = -25536.
    /// </summary>
    [DispId(1073938435)]
    short IndConsBIN
    {
[DispId(1073938435)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938435)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// By default a bool in a COM interface is marshaled as VARIANT_BOOL, where true is -1 and
    /// false is 0. Managed code only ever sees plain true or false.
    /// </summary>
    [DispId(1073938436)]
    bool IndFurtado
    {
[DispId(1073938436)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938436)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// Like every string property here, this one uses the same BSTR copy-in and copy-out rules as
    /// Aviso.
    /// </summary>
    [DispId(1073938437)]
    string UFplaca
    {
[DispId(1073938437)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938437)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938438)]
    string Placa
    {
[DispId(1073938438)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938438)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938439)]
    string PlacaEmNumeros
    {
[DispId(1073938439)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938439)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938440)]
    string Chassi
    {
[DispId(1073938440)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938440)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is also a plain BSTR string, so any digits or letters it holds are passed through
    /// unchanged as text, not as a number.
    /// </summary>
    [DispId(1073938441)]
    string RENAVAM
    {
[DispId(1073938441)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938441)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938442)]
    short CodSitVeic
    {
[DispId(1073938442)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938442)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938443)]
    string Motor
    {
[DispId(1073938443)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938443)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// An int is a 32-bit signed value (VT_I4) with a range of -2147483648 to 2147483647, unlike
    /// the 16-bit short codes around it.
    /// </summary>
    [DispId(1073938444)]
    int CodMunicEmplac
    {
[DispId(1073938444)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938444)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938445)]
    short CodTipo
    {
[DispId(1073938445)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938445)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938446)]
    int codMarca
    {
[DispId(1073938446)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938446)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938447)]
    short CodEspecie
    {
[DispId(1073938447)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938447)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938448)]
    short CodCarroceria
    {
[DispId(1073938448)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938448)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938449)]
    short CodCor
    {
[DispId(1073938449)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938449)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938450)]
    short CodCombustivel
    {
[DispId(1073938450)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938450)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938451)]
    short CodProcedencia
    {
[DispId(1073938451)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938451)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a 16-bit short like the other Cod properties, so any value it holds must fit in
    /// -32768..32767.
    /// </summary>
    [DispId(1073938452)]
    short AnoFabricacao
    {
[DispId(1073938452)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938452)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938453)]
    short AnoModelo
    {
[DispId(1073938453)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938453)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938454)]
    string Potencia
    {
[DispId(1073938454)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938454)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938455)]
    short Cilindradas
    {
[DispId(1073938455)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938455)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938456)]
    string CMT
    {
[DispId(1073938456)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938456)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938457)]
    string PBT
    {
[DispId(1073938457)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938457)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938458)]
    string CapCarga
    {
[DispId(1073938458)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938458)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938459)]
    string Lotacao
    {
[DispId(1073938459)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938459)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938460)]
    string SAMDultAtualizacao
    {
[DispId(1073938460)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938460)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a short property, marshaled as VT_I2 through one getter slot and one setter slot.
    /// </summary>
    [DispId(1073938461)]
    short PropFisJur
    {
[DispId(1073938461)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938461)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938462)]
    string PropCPFCNPJ
    {
[DispId(1073938462)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938462)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938463)]
    string PropNome
    {
[DispId(1073938463)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938463)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938464)]
    string PropEndereco
    {
[DispId(1073938464)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938464)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938465)]
    string PropMunicipio
    {
[DispId(1073938465)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938465)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a 32-bit int, the same width as CodMunicEmplac.
    /// </summary>
    [DispId(1073938466)]
    int PropCodMunicipio
    {
[DispId(1073938466)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938466)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938467)]
    string PropCEP
    {
[DispId(1073938467)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938467)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938468)]
    string PropUF
    {
[DispId(1073938468)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938468)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938469)]
    string DescrMarca
    {
[DispId(1073938469)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938469)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938470)]
    string DescrProcedencia
    {
[DispId(1073938470)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938470)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938471)]
    string DescrEspecie
    {
[DispId(1073938471)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938471)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938472)]
    string DescrTipo
    {
[DispId(1073938472)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938472)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938473)]
    string DescrCarroceria
    {
[DispId(1073938473)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938473)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938474)]
    string DescrCor
    {
[DispId(1073938474)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938474)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938475)]
    string DescrCombustivel
    {
[DispId(1073938475)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938475)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938476)]
    string DescrSitVeiculo
    {
[DispId(1073938476)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938476)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938477)]
    string DescrMunicEmplac
    {
[DispId(1073938477)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938477)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a VARIANT_BOOL property, converted to and from a managed bool on each access.
    /// </summary>
    [DispId(1073938478)]
    bool VeiculoCadastrado
    {
[DispId(1073938478)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938478)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// It has only a getter, so it takes a single vtable slot, and assigning to it from C# fails to
    /// compile.
    /// </summary>
    [DispId(1745027074)]
    bool IndUsuarioComPrivilegio
    {
[DispId(1745027074)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
    }

    /// <summary>
    /// No PreserveSig attribute is present, so the underlying call returns an HRESULT and the bool
    /// is its retval output. A failing HRESULT is raised as an exception (COMException or a mapped
    /// type) instead of being returned as false.
    /// </summary>
    [DispId(1610809348)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Selecionar([In()] bool bAceitarVeiculoNaoExistente);

    /// <summary>
    /// Even though it is declared void, the COM method still returns an HRESULT, and a failure
    /// surfaces as an exception in the caller.
    /// </summary>
    [DispId(1610809349)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    void Limpa();

    /// <summary>
    /// This count is get-only and typed short, so it can report at most 32767.
    /// </summary>
    [DispId(1745027082)]
    short QtdItensLista
    {
[DispId(1745027082)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
    }

    /// <summary>
    /// IndexerName exposes the C# indexer under the name ItemLista. C# code still calls it as
    /// obj[i], and the index must be a short, for example obj[(short)3].
    /// </summary>
    [IndexerName("ItemLista")]
    [DispId(1745027081)]
    CPVeiculo this[[In()] short iIndice]
    {
// The returned interface pointer is wrapped in a runtime callable wrapper typed as CPVeiculo. Each
// wrapper keeps a reference on its COM object until it is collected or released with
// Marshal.ReleaseComObject.
[DispId(1745027081)][return: MarshalAs(UnmanagedType.Interface)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
    }

    /// <summary>
    /// MarshalAs Struct passes each object as a VARIANT. A string becomes VT_BSTR, an int becomes
    /// VT_I4 and null becomes VT_EMPTY. The three arguments are positional, so swapping vPlaca and
    /// vChassi still compiles but sends each value to the other parameter.
    /// </summary>
    [DispId(1610809357)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Localizar([In()][MarshalAs(UnmanagedType.Struct)] object vPlaca, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vChassi, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vUFplaca);

    /// <summary>
    /// It takes no parameters, and its bool is the retval, with failures thrown as exceptions.
    /// </summary>
    [DispId(1610809358)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool MostraTela();

    /// <summary>
    /// It is declared after the methods, so its vtable slot comes after theirs even though its
    /// DispId is numerically close to the earlier properties. Slot position follows declaration
    /// order, not DispId order.
    /// </summary>
    [DispId(1073938483)]
    short CodCategoria
    {
[DispId(1073938483)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938483)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938484)]
    string DescrCategoria
    {
[DispId(1073938484)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938484)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a read-write BSTR property using the same copy rules as Aviso.
    /// </summary>
    [DispId(1073938489)]
    string CaptionForm
    {
[DispId(1073938489)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938489)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938490)]
    string CaptionBotao
    {
[DispId(1073938490)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938490)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a VARIANT_BOOL property, so an unset value on the COM side reads as false only if
    /// the object reports 0.
    /// </summary>
    [DispId(1073938491)]
    bool SemUF
    {
[DispId(1073938491)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938491)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This string and the two BSTR properties that follow use the same copy-in and copy-out
    /// marshaling as Aviso.
    /// </summary>
    [DispId(1073938496)]
    string JulTransBin
    {
[DispId(1073938496)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938496)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938497)]
    string CodTransBin
    {
[DispId(1073938497)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938497)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938498)]
    string SeqTransBin
    {
[DispId(1073938498)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938498)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// Its type is a 32-bit signed int (VT_I4), so it carries values from -2147483648 to 2147483647
    /// regardless of the process's bitness.
    /// </summary>
    [DispId(1073938503)]
    int Pointer
    {
[DispId(1073938503)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938503)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is a bool property, marshaled as VARIANT_BOOL like the others.
    /// </summary>
    [DispId(1073938509)]
    bool IndPlacaEspecial
    {
[DispId(1073938509)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938509)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938510)]
    string PlacaQuente
    {
[DispId(1073938510)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938510)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// It has its own DispId and vtable slot. Calling Localizar never reaches this method, and the
    /// first three arguments follow the same VARIANT rules as Localizar's.
    /// </summary>
    [DispId(1610809365)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Localizar2([In()][MarshalAs(UnmanagedType.Struct)] object vPlaca, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vChassi, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vUFplaca, 
        [In()] bool bLocalizarPlacasEspeciais);

    /// <summary>
    /// The ref bool with In and Out passes the address of a VARIANT_BOOL. The caller's value goes
    /// in, and whatever the COM object leaves there is copied back, so the caller must pass a
    /// variable, not a literal.
    /// </summary>
    [DispId(1610809366)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Selecionar2([In()] bool bAceitarVeiculoNaoExistente, [In()][Out()] 
        ref bool bLocalizarPlacasEspeciais);

    /// <summary>
    /// This is a bool property marshaled as VARIANT_BOOL, declared after the numbered methods, so
    /// its slot follows Selecionar2's.
    /// </summary>
    [DispId(1073938516)]
    bool IndRestricaoAdministrativa
    {
[DispId(1073938516)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938516)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938517)]
    bool IndRestricaoJudicial
    {
[DispId(1073938517)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938517)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// It extends Localizar2 by a fifth bool. All five arguments are positional, and the first
    /// three are VARIANTs as in Localizar.
    /// </summary>
    [DispId(1610809374)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Localizar3([In()][MarshalAs(UnmanagedType.Struct)] object vPlaca, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vChassi, 
        [In()][MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In()] bool 
        bLocalizarPlacasEspeciais, [In()] bool bLocalizarSomenteEmCirculacao);

    /// <summary>
    /// The third parameter is a VARIANT passed by reference, although the same-named argument of
    /// Localizar3 is a bool. A caller writes object v = true; and passes ref v. After the call, v
    /// holds whatever VARIANT the object left, so its type should be checked before casting.
    /// </summary>
    [DispId(1610809375)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] 
    bool Selecionar3([In()] bool bAceitarVeiculoNaoExistente, [In()][Out()] ref bool 
        bLocalizarPlacasEspeciais, [In()][Out()][MarshalAs(UnmanagedType.Struct)] 
        ref object bLocalizarSomenteEmCirculacao);

    /// <summary>
    /// A byte is an unsigned 8-bit value (VT_UI1) in 0..255. In an unchecked context (byte)300
    /// becomes 44 before it is sent, because 300 - 256 = 44.
    /// </summary>
    [DispId(1073938524)]
    byte PropTipoIdent
    {
[DispId(1073938524)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938524)][param: In()] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938525)]
    string PropNroIdent
    {
[DispId(1073938525)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938525)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    [DispId(1073938526)]
    string PropOrgaoIdent
    {
[DispId(1073938526)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938526)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

    /// <summary>
    /// This is the last declared member, so a member added after it gets the next vtable slot
    /// without shifting any existing ones.
    /// </summary>
    [DispId(1073938527)]
    string PropUfIdent
    {
[DispId(1073938527)][return: MarshalAs(UnmanagedType.BStr)]        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;
[DispId(1073938527)][param: In()][param: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set;
    }

}
}
