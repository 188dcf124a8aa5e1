/*
 * Declares a managed view of an existing COM interface so .NET code can read and write a record of
 * text, numeric and Boolean fields held by an unmanaged object, and call its search, selection,
 * clearing and display operations. No logic lives here: the runtime's COM interop forwards every
 * accessor and method to the object behind a runtime callable wrapper. Strings cross as BSTRs,
 * loosely typed arguments as VARIANTs and Booleans as VARIANT_BOOL. A caller gets an instance by
 * casting a COM object to this interface. All members then act on that one object, so values set
 * or read between calls belong to the same instance.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid must equal the IID of the unmanaged interface. The cast that yields this interface
    /// calls QueryInterface with it, and an object that doesn't answer to it makes the cast throw
    /// InvalidCastException. ComImport tells the runtime the implementation is on the COM side, and
    /// FHidden only marks the interface hidden in type-library browsers. With no InterfaceType
    /// attribute the interface is treated as dual, so the declaration order of members, and of each
    /// get/set pair, fixes the vtable slots used by early-bound calls. Inserting, removing or
    /// reordering members sends calls to the wrong slot.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("225BC641-AB0E-4021-AC66-A8C67A828E2F")]
    public interface CPVeiculo___v8
    {
        
        /// <summary>
        /// Each getter and setter repeats its property's DispId, and the value must match the type
        /// library, because late-bound IDispatch callers find the member by that number. BStr
        /// marshaling converts between a .NET string and a newly allocated BSTR in each direction,
        /// and a null string crosses as a null BSTR.
        /// </summary>
        [DispId(0x40030002)]
        string Aviso
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030002)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// short is a 16-bit signed value, so the usable range is -32768 to 32767. Assigning a
        /// larger int needs an explicit cast, which in an unchecked context wraps before the object
        /// ever sees it; for example, 40000 becomes -25536.
        /// </summary>
        [DispId(0x40030003)]
        short IndConsBIN
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            [param: In]
            set;
        }

        /// <summary>
        /// bool members of a COM-imported interface marshal as VARIANT_BOOL by default: true
        /// crosses as -1, false as 0, and a nonzero value returned by the object reads as true.
        /// </summary>
        [DispId(0x40030004)]
        bool IndFurtado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            [param: In]
            set;
        }

        /// <summary>
        /// Localizar and its later variants take an argument named vUFplaca in the same position,
        /// but as a VARIANT rather than a string. Setting this property and passing that argument
        /// are separate calls.
        /// </summary>
        [DispId(0x40030005)]
        string UFplaca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Placa, PlacaEmNumeros and PlacaQuente are three independent string properties, each with
        /// its own DispId. Nothing in this declaration links them, so any derivation of one from
        /// another happens inside the object.
        /// </summary>
        [DispId(0x40030006)]
        string Placa
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030007)]
        string PlacaEmNumeros
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030008)]
        string Chassi
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030008)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030008)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Declared as a string rather than a number, so leading zeros and any non-digit characters
        /// reach the object unchanged.
        /// </summary>
        [DispId(0x40030009)]
        string RENAVAM
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030009)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030009)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// This 16-bit code and the text property DescrSitVeiculo are separate members. Setting one
        /// makes no call to the other on this side.
        /// </summary>
        [DispId(0x4003000A)]
        short CodSitVeic
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000A)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000A)]
            [param: In]
            set;
        }

        [DispId(0x4003000B)]
        string Motor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000B)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000B)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Like codMarca and PropCodMunicipio, this code is a 32-bit int, while the other numeric
        /// code properties here are 16-bit shorts. Values above 32767 therefore fit here without a
        /// narrowing cast.
        /// </summary>
        [DispId(0x4003000C)]
        int CodMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000C)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000C)]
            [param: In]
            set;
        }

        [DispId(0x4003000D)]
        short CodTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000D)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000D)]
            [param: In]
            set;
        }

        /// <summary>
        /// The lowercase first letter must be used as declared by C# callers. Renaming it here
        /// would change only the managed name, because calls go by vtable slot or DispId, not by
        /// this identifier.
        /// </summary>
        [DispId(0x4003000E)]
        int codMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000E)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000E)]
            [param: In]
            set;
        }

        [DispId(0x4003000F)]
        short CodEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000F)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003000F)]
            [param: In]
            set;
        }

        [DispId(0x40030010)]
        short CodCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030010)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030010)]
            [param: In]
            set;
        }

        [DispId(0x40030011)]
        short CodCor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030011)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030011)]
            [param: In]
            set;
        }

        [DispId(0x40030012)]
        short CodCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030012)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030012)]
            [param: In]
            set;
        }

        [DispId(0x40030013)]
        short CodProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030013)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030013)]
            [param: In]
            set;
        }

        /// <summary>
        /// AnoFabricacao and AnoModelo are separate 16-bit fields. Nothing in this declaration
        /// compares them or checks one against the other.
        /// </summary>
        [DispId(0x40030014)]
        short AnoFabricacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030014)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030014)]
            [param: In]
            set;
        }

        [DispId(0x40030015)]
        short AnoModelo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030015)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030015)]
            [param: In]
            set;
        }

        /// <summary>
        /// Potencia, CMT, PBT, CapCarga and Lotacao are strings even though Cilindradas among them
        /// is a short. Callers pass them as text, and any numeric parsing or formatting is done
        /// outside this interface.
        /// </summary>
        [DispId(0x40030016)]
        string Potencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030016)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030016)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030017)]
        short Cilindradas
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030017)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030017)]
            [param: In]
            set;
        }

        [DispId(0x40030018)]
        string CMT
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030018)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030018)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030019)]
        string PBT
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030019)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030019)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003001A)]
        string CapCarga
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001A)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001A)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003001B)]
        string Lotacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001B)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001B)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Typed as a string, so whatever format the object uses for this value passes through as
        /// text with no parsing by the marshaler.
        /// </summary>
        [DispId(0x4003001C)]
        string SAMDultAtualizacao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001C)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001C)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The Prop* members from here to PropUF form one group. A second group, PropTipoIdent
        /// through PropUfIdent, sits at the very end of the declaration, so its vtable slots follow
        /// every earlier member.
        /// </summary>
        [DispId(0x4003001D)]
        short PropFisJur
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001D)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001D)]
            [param: In]
            set;
        }

        /// <summary>
        /// Held as text, so punctuation and leading zeros survive the round trip. No format is
        /// checked on this side.
        /// </summary>
        [DispId(0x4003001E)]
        string PropCPFCNPJ
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001E)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001E)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003001F)]
        string PropNome
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001F)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003001F)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030020)]
        string PropEndereco
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030020)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030020)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030021)]
        string PropMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030021)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030021)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The numeric code here and PropMunicipio above are separate members. Nothing in the
        /// declaration keeps them in step, so a caller that changes one must decide about the
        /// other.
        /// </summary>
        [DispId(0x40030022)]
        int PropCodMunicipio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030022)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030022)]
            [param: In]
            set;
        }

        [DispId(0x40030023)]
        string PropCEP
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030023)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030023)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030024)]
        string PropUF
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030024)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030024)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The Descr* strings have setters just like the codes beside them. The declaration neither
        /// makes them read-only nor derives them from the codes, so a set call goes to the object
        /// as given.
        /// </summary>
        [DispId(0x40030025)]
        string DescrMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030025)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030025)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030026)]
        string DescrProcedencia
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030026)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030026)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030027)]
        string DescrEspecie
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030027)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030027)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030028)]
        string DescrTipo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030029)]
        string DescrCarroceria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003002A)]
        string DescrCor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002A)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002A)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003002B)]
        string DescrCombustivel
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002B)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002B)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003002C)]
        string DescrSitVeiculo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002C)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002C)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003002D)]
        string DescrMunicEmplac
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002D)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002D)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Settable like the other Boolean fields, so its value on the object can come either from
        /// the object itself or from a caller's assignment.
        /// </summary>
        [DispId(0x4003002E)]
        bool VeiculoCadastrado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002E)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002E)]
            [param: In]
            set;
        }

        /// <summary>
        /// Get-only: with no set accessor, an assignment from C# won't compile, and the value can
        /// come only from the object.
        /// </summary>
        [DispId(0x68030002)]
        bool IndUsuarioComPrivilegio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            get;
        }

        /// <summary>
        /// Takes one Boolean by value and returns a Boolean. Because PreserveSig isn't applied, a
        /// failing HRESULT from the object is thrown as a COMException or a mapped .NET exception
        /// instead of coming back as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        bool Selecionar([In] bool bAceitarVeiculoNaoExistente);

        /// <summary>
        /// Takes no arguments and returns nothing. Its effect can be observed only by reading
        /// properties afterwards through the same reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void Limpa();

        /// <summary>
        /// Get-only 16-bit count. Its type matches the indexer's short parameter, so a loop bounded
        /// by it can use short indexes without casting.
        /// </summary>
        [DispId(0x6803000A)]
        short QtdItensLista
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000A)]
            get;
        }

        /// <summary>
        /// IndexerName gives the indexer the metadata name ItemLista, so other .NET languages see a
        /// property of that name while C# uses square brackets. Each read is a call to the object.
        /// The returned CPVeiculo is marshaled as an interface pointer and wrapped in its own
        /// runtime callable wrapper. The declaration doesn't say which index values are valid, so
        /// the object decides the bounds.
        /// </summary>
        [IndexerName("ItemLista")]
        [DispId(0x68030009)]
        CPVeiculo this[[In] short iIndice]
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The three arguments are VARIANTs, so a caller can pass a string, a number, null
        /// (arriving as VT_EMPTY) or Type.Missing (arriving as VT_ERROR with DISP_E_PARAMNOTFOUND).
        /// The object decides how each is treated, and the Boolean result comes back by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000D)]
        bool Localizar([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000E)]
        bool MostraTela();

        /// <summary>
        /// This member and everything after it follow the methods in the declaration. Since slot
        /// order follows declaration order, they must stay below MostraTela for early-bound calls
        /// to land correctly.
        /// </summary>
        [DispId(0x40030033)]
        short CodCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030033)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030033)]
            [param: In]
            set;
        }

        [DispId(0x40030034)]
        string DescrCategoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030034)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030034)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// CaptionForm and CaptionBotao are plain string properties with both accessors. Any empty
        /// or null value is passed to the object as is.
        /// </summary>
        [DispId(0x40030039)]
        string CaptionForm
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030039)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030039)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003003A)]
        string CaptionBotao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003A)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003A)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003003B)]
        bool SemUF
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003B)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003003B)]
            [param: In]
            set;
        }

        /// <summary>
        /// JulTransBin, CodTransBin and SeqTransBin are all strings, so CodTransBin, unlike the
        /// other code properties, carries text rather than a number.
        /// </summary>
        [DispId(0x40030040)]
        string JulTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030040)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030040)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030041)]
        string CodTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030041)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030041)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030042)]
        string SeqTransBin
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030042)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030042)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030047)]
        int Pointer
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030047)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030047)]
            [param: In]
            set;
        }

        /// <summary>
        /// A Boolean with a setter. Localizar2 and Selecionar2 separately take their own Boolean
        /// for the same kind of choice, and the declaration doesn't tie that argument to this
        /// property.
        /// </summary>
        [DispId(0x4003004D)]
        bool IndPlacaEspecial
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004D)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004D)]
            [param: In]
            set;
        }

        [DispId(0x4003004E)]
        string PlacaQuente
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004E)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003004E)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Repeats Localizar's three VARIANT arguments and adds one Boolean by value. Localizar
        /// keeps its own slot and DispId, so both methods coexist and neither replaces the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        bool Localizar2([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// The second argument is passed by reference with In and Out. The caller's bool is sent to
        /// the object, and whatever the object writes back overwrites the caller's variable when
        /// the call returns. C# requires a variable, not a literal, for ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        bool Selecionar2([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// IndRestricaoAdministrativa and IndRestricaoJudicial are independent Booleans. Setting
        /// one doesn't touch the other on this side.
        /// </summary>
        [DispId(0x40030054)]
        bool IndRestricaoAdministrativa
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030054)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030054)]
            [param: In]
            set;
        }

        [DispId(0x40030055)]
        bool IndRestricaoJudicial
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030055)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030055)]
            [param: In]
            set;
        }

        /// <summary>
        /// Adds a second Boolean by value after the one Localizar2 introduced. COM passes arguments
        /// by position, so swapping the two Booleans in a call silently changes their meaning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)]
        bool Localizar3([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais, [In] bool bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// The third argument is a ref object marshaled as a VARIANT. This differs from
        /// Selecionar2's ref bool and from Localizar3's by-value bool of the same name. The caller
        /// must declare an object variable, for example object v = true;, and should check its
        /// runtime type before unboxing, since the declaration lets the object write back any
        /// VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001F)]
        bool Selecionar3([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// byte is unsigned 8-bit (0 to 255) and is the only byte member here. A larger value needs
        /// a cast that wraps in an unchecked context; for example, 256 becomes 0.
        /// </summary>
        [DispId(0x4003005C)]
        byte PropTipoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005C)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005C)]
            [param: In]
            set;
        }

        /// <summary>
        /// PropNroIdent, PropOrgaoIdent and PropUfIdent are strings alongside the byte above.
        /// Nothing here checks that they agree with it.
        /// </summary>
        [DispId(0x4003005D)]
        string PropNroIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005D)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005D)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003005E)]
        string PropOrgaoIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005E)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005E)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x4003005F)]
        string PropUfIdent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005F)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003005F)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
