/*
 * Declares the managed bindings through which .NET code calls three COM components: the _COCR
 * interface and the creatable classes CPRColecaoLabelsClass and CPathsClass. No logic runs here.
 * Each member is an extern or interface stub that the runtime forwards to the COM object. Along
 * the way it converts strings to BSTR, object parameters and results to VARIANT or IDispatch, and
 * arrays to SAFEARRAY. Creating a class with new asks COM for the object registered under that
 * class's Guid. The Guid, DispId and marshaling attributes must match the COM type library, or
 * calls fail or reach the wrong member.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    
    /// <summary>
    /// COM uses the Guid as the interface's IID. With ComImport and no InterfaceType attribute, the
    /// runtime treats the interface as dual and calls its members through vtable slots in
    /// declaration order. Inserting, removing or reordering members, including property accessors,
    /// shifts every later slot and misroutes calls.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(16)))]
    [Guid("B454292D-D9AC-4753-99BB-90FA187801ED")]
    public interface _COCR
    {
        
        /// <summary>
        /// Only a getter is declared, so managed code can read this value but not assign it; the
        /// BStr marshaling turns the returned COM string into a managed string.
        /// </summary>
        [DispId(1745027084)]
        string NIU
        {
            // The accessor carries the same DispId as its property, so late-bound callers and the
            // vtable binding refer to the same member.
            [DispId(1745027084)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027083)]
        string Senha
        {
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027082)]
        string Provedor
        {
            [DispId(1745027082)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027081)]
        string Hostname
        {
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027080)]
        string TipoAcesso
        {
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027079)]
        string Terminal
        {
            [DispId(1745027079)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// A 32-bit int is blittable, so this getter needs no MarshalAs and the value crosses
        /// unchanged.
        /// </summary>
        [DispId(1745027078)]
        int TimeoutSegundos
        {
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Logoff is the only property of this interface with a setter, so it takes two vtable
        /// slots where each other property takes one.
        /// </summary>
        [DispId(1745027077)]
        int Logoff
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // In marks the assigned value as input only, so nothing is copied back to the caller
            // after the set.
            [DispId(1745027077)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027076)]
        int Desconexao
        {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// A bool with no MarshalAs in a COM interface is marshaled as VARIANT_BOOL by default.
        /// </summary>
        [DispId(1745027075)]
        bool TCP
        {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027074)]
        bool Finaliza
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027073)]
        string ClienteMTM
        {
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027072)]
        string StrCon
        {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// C# callers may omit sModulo, and the value from DefaultParameterValue is passed in its
        /// place. The bool result is converted from the VARIANT_BOOL the COM method returns.
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool GravaCaminho(
                    [In()] GIDpaths iPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPathApp, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] [Optional()] [DefaultParameterValue("")] string sModulo);
        
        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RetornaNroMicro();
        
        /// <summary>
        /// The argument and the result both cross as VARIANT. For example, a boxed int passed here
        /// arrives as VT_I4, and the returned object must be type-checked or cast by the caller.
        /// </summary>
        [DispId(1610809359)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object GravaNroMicro([In()] [MarshalAs(UnmanagedType.Struct)] object iNroMicro);
        
        /// <summary>
        /// The Fun methods are ordinary methods with their own DispIds. They are separate members
        /// from the properties above and take the vtable slots that follow them.
        /// </summary>
        [DispId(1610809360)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunNIU();
        
        [DispId(1610809361)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunSenha();
        
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunProvedor();
        
        [DispId(1610809363)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunHostname();
        
        [DispId(1610809364)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunTipoAcesso();
        
        [DispId(1610809365)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunTerminal();
        
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int FunTimeoutSegundos();
        
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int FunLogoff();
        
        /// <summary>
        /// lVal is passed by value as a 32-bit int and is input only.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool FunSetaLogoff([In()] int lVal);
        
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int FunDesconexao();
        
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool FunTCP();
        
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool FunFinaliza();
        
        [DispId(1610809372)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunClienteMTM();
        
        /// <summary>
        /// Last member of _COCR, so any member added to this interface must come after it to keep
        /// the earlier slots in place.
        /// </summary>
        [DispId(1610809373)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FunStrCon();
    }
    
    /// <summary>
    /// The extern methods have no body. new CPRColecaoLabelsClass() creates the COM object
    /// registered under this Guid, and each call is routed to the matching method of an implemented
    /// interface on that object.
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("83D632D5-D4BC-4D25-AB16-6864F67E16CE")]
    [TypeLibType(((short)(2)))]
    public class CPRColecaoLabelsClass : _CPRColecaoLabels, CPRColecaoLabels
    {
        
        /// <summary>
        /// oOrigem is marshaled as IDispatch in both directions, so the callee can place a
        /// different object in the caller's variable. Callers must pass a variable and read it
        /// again after the call if they need the returned reference.
        /// </summary>
        [DispId(1610809344)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Inicializa([In()] [MarshalAs(UnmanagedType.IDispatch)] [Out()] ref object oOrigem);
        
        /// <summary>
        /// Its DispId and signature match _CPRColecaoLabels.Finaliza, which is how this extern
        /// method is tied to the interface member.
        /// </summary>
        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Finaliza();
    }
    
    /// <summary>
    /// The declaration order Inicializa, then Finaliza fixes their vtable slots.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(16)))]
    [Guid("A0DD4327-B467-4D1A-9143-7C3C77914B87")]
    public interface _CPRColecaoLabels
    {
        
        [DispId(1610809344)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Inicializa([In()] [MarshalAs(UnmanagedType.IDispatch)] [Out()] ref object oOrigem);
        
        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
    }
    
    /// <summary>
    /// Created like CPRColecaoLabelsClass, under its own Guid. Every member is an extern forwarded
    /// to the COM object, and each object parameter marked Struct crosses as a VARIANT.
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("997214DC-23BD-11D7-ADEA-0040A70482AC")]
    [TypeLibType(((short)(2)))]
    public class CPathsClass : _CPaths, CPaths
    {
        
        /// <summary>
        /// The VARIANT result becomes whatever managed type the COM side stored, such as string for
        /// VT_BSTR or a boxed int for VT_I4, so callers must test or cast it.
        /// </summary>
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object TipoArquivo([In()] PRtiposArquivos iTipoArq);
        
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ModuloEhPathComum([In()] [MarshalAs(UnmanagedType.BStr)] string sNome);
        
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaPai([In()] [MarshalAs(UnmanagedType.BStr)] string sModulo);
        
        [DispId(1610809348)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object RetornaCaminhoPadrao([In()] [MarshalAs(UnmanagedType.BStr)] string sModulo);
        
        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object MeuObjetoAPP();
        
        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaCliente();
        
        /// <summary>
        /// A managed string passed as sCliente arrives as VT_BSTR, and null arrives as VT_EMPTY.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaCliente([In()] [MarshalAs(UnmanagedType.Struct)] object sCliente);
        
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int RetornaNroMicro();
        
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaNroMicro([In()] [MarshalAs(UnmanagedType.Struct)] object iNroMicro);
        
        /// <summary>
        /// The enum crosses as its underlying integer; a value outside the declared members still
        /// converts and reaches the caller unchanged.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern GIDtiposConexaoRecComp RetornaTipoConexao();
        
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaTipoConexao([In()] GIDtiposConexaoRecComp iTipoConexao);
        
        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaPathCentral();
        
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaPathCentral([In()] [MarshalAs(UnmanagedType.Struct)] object sPath);
        
        [DispId(1610809358)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaCaminhoServidor();
        
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaCaminhoServidor([In()] [MarshalAs(UnmanagedType.Struct)] object sPath);
        
        [DispId(1610809360)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaCaminhoServicoServidor();
        
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaCaminhoServicoServidor([In()] [MarshalAs(UnmanagedType.Struct)] object sPath);
        
        /// <summary>
        /// sLista crosses as a SAFEARRAY in both directions. After the call the variable may refer
        /// to a new array built by the COM side, with its own length and lower bound. Iterate with
        /// GetLowerBound and GetUpperBound rather than from zero. The VARIANT result is returned
        /// separately.
        /// </summary>
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object ListaCaminhosVersaoAntiga(
                    [In()] [Out()] ref System.Array sLista);
        
        /// <summary>
        /// Uses the same in/out SAFEARRAY contract as ListaCaminhosVersaoAntiga, including a
        /// possibly nonzero lower bound.
        /// </summary>
        [DispId(1610809363)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object ListaCaminhos([In()] [Out()] ref System.Array sLista);
        
        /// <summary>
        /// C# callers may omit sModulo; the path comes back as a BSTR converted to a managed
        /// string.
        /// </summary>
        [DispId(1610809365)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string RetornaCaminho(
                    [In()] GIDpaths iPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] [Optional()] [DefaultParameterValue("")] string sModulo);
        
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaCaminho(
                    [In()] GIDpaths iPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPathApp, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] [Optional()] [DefaultParameterValue("")] string sModulo);
        
        /// <summary>
        /// Returns nothing directly, so sTipos is the only output. The caller's variable refers,
        /// after the call, to whatever array the COM side left there.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RetornaTiposArquivos([In()] [Out()] ref System.Array sTipos);
        
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GravaCaminhoModulo(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sModulo, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPath);
        
        /// <summary>
        /// The bool result is converted from VARIANT_BOOL.
        /// </summary>
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool MontaArvoreDiretorios([In()] [MarshalAs(UnmanagedType.BStr)] string sPath);
        
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ModuloInstalado([In()] [MarshalAs(UnmanagedType.Struct)] object sModulo);
        
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PegaDiretorioComum([In()] [MarshalAs(UnmanagedType.BStr)] string sNomeArquivo);
        
        /// <summary>
        /// Returns the same enum type as RetornaTipoConexao, marshaled as its underlying integer.
        /// </summary>
        [DispId(1610809386)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern GIDtiposConexaoRecComp RetornaTipoRecComp();
        
        /// <summary>
        /// sPath is a ref string marshaled as BSTR both ways, so the COM side can rewrite it.
        /// Afterwards the caller's variable holds the string as the callee left it, and the VARIANT
        /// result is a separate value.
        /// </summary>
        [DispId(1610809411)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object CriaCaminho([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sPath);

        // The class interface's properties and events, which this class lacked.
        [DispId(1745027072)]
        public virtual extern object Modulos { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }
}
