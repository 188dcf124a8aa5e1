/*
 * Declares a COM interface so managed code can call members that an external COM object
 * implements; nothing in it runs in managed code. Each call is forwarded by the runtime's COM
 * interop layer, which converts arguments on the way in and results and by-reference arguments on
 * the way back. Strings cross as BSTRs, object parameters mostly as VARIANTs, and object
 * references as IDispatch pointers. The members share no managed state and require no call order,
 * so any state between calls lives in the COM object. Declaration order, DISPIDs and marshaling
 * attributes together define the binary contract, so each of them must match the COM type exactly.
 */
namespace ObveTra {
    /// <summary>
    /// ComImport marks the interface as defined outside managed code, and the Guid is the interface
    /// ID the runtime passes to QueryInterface when a COM object is cast to this type; that cast
    /// throws InvalidCastException if the object does not support the ID. No InterfaceType
    /// attribute is present, so the interface is treated as dual, and the order in which members
    /// are declared fixes their vtable slots. Inserting, removing or reordering members shifts
    /// those slots and sends calls to the wrong entry.
    /// </summary>
    [
        System.Runtime.InteropServices.ComImportAttribute(), 
        System.Runtime.InteropServices.TypeLibTypeAttribute((System.Int16)(16)), 
        System.Runtime.InteropServices.GuidAttribute("1C85846F-10A1-4273-968A-9D13447B4E31")
    ]
    public interface CFunGen___v13 {
        /// <summary>
        /// DispId fixes the dispatch identifier used when this member is invoked through IDispatch,
        /// and InternalCall shows the method has no managed body. The first argument crosses as a
        /// BSTR and the result comes back as a managed string. The bool parameter defaults to true,
        /// and C# places that value at each call site when the caller omits it, so changing the
        /// default here does not affect callers that are already built.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FCase(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sTexto, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bTudoMinuscAntes = true);
        
        /// <summary>
        /// The first argument crosses as a VARIANT, so any value that can be wrapped in one can be
        /// passed. vSeculo is an optional in/out VARIANT: its value is sent in and, on return,
        /// whatever the callee wrote is copied back into the caller's variable. For COM interface
        /// methods C# also lets the caller omit the ref argument entirely.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ForDcob(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Data, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            ref object vSeculo);
        
        /// <summary>
        /// Takes a VARIANT and a flag that defaults to false, and returns a BSTR. A bool parameter
        /// on a COM interface crosses as a VARIANT_BOOL by default, so the callee receives true or
        /// false in that form and not as a one-byte value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ForData(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sData, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bSemBarras = false);
        
        /// <summary>
        /// Has the same shape as ForData, a VARIANT input plus a bool that defaults to false,
        /// returning a BSTR. A failing HRESULT from this or any other member here is raised as an
        /// exception, because no member uses PreserveSig.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ForHora(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Hora, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool NoSeconds = false);
        
        /// <summary>
        /// All three arguments cross as VARIANTs and the result comes back as a BSTR. Only the
        /// third is optional and has a declared default, so a caller must still pass the first two.
        /// Because the parameters are typed object, mismatched argument types are not caught when
        /// the code is built and surface only inside the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string StrTran(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sStrInicial, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sStrSearch, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(""), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sStrReplace);
        
        /// <summary>
        /// b1Let is optional, defaults to false and is in/out, so the callee can report a second
        /// result through it alongside the returned BSTR. A caller that needs that value must pass
        /// a variable and read it after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FormataTexto(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sTexto, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref bool b1Let);
        
        /// <summary>
        /// Takes a single BSTR and returns nothing, so any effect of this call stays inside the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaTituloAvisos(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sTitulo);
        
        /// <summary>
        /// oControl is an optional VARIANT. When it is omitted from C#, the missing-argument marker
        /// is sent, so the callee can tell that no value was given. The message itself is a
        /// required BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Aviso(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string pMsg, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object oControl);
        
        /// <summary>
        /// oERRO is passed by reference as an IDispatch pointer: the caller's object is sent in,
        /// and the callee may replace it. After the call the caller's variable can hold a different
        /// object or none.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SalvaErro(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object oERRO);
        
        /// <summary>
        /// oERRO is optional, and IDispatchConstantAttribute marks its default as an IDispatch
        /// constant, so omitting it still sends an IDispatch-typed argument. sTitulo comes after it
        /// with a default value. Compared with TrataErro2, this variant receives the error as one
        /// dispatch object and not as separate code, description and source values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TrataErro(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sRotina, 
            [System.Runtime.CompilerServices.IDispatchConstantAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            object oERRO, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sTitulo = "");
        
        /// <summary>
        /// Both arguments are required here: the routine identifier crosses as a VARIANT and the
        /// error object as an IDispatch pointer. Unlike TrataErro, nothing in this signature is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaLog(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sRotina, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            object oERRO);
        
        /// <summary>
        /// Takes any value as a VARIANT and returns a 16-bit signed short. CalculaDigito11 returns
        /// a byte instead, so the two results are not interchangeable without widening or narrowing
        /// on the caller's side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CalculaDigito10(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Numero);
        
        /// <summary>
        /// Returns a VARIANT, so the runtime type of the result depends on what the callee puts in
        /// it, and callers must inspect or convert it. bNumerico is optional with a declared
        /// default of true. sMask is an optional BSTR with no declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object TiraMascara(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sValor, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(true), System.Runtime.InteropServices.InAttribute()] 
            bool bNumerico, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sMask);
        
        /// <summary>
        /// Both the input and the result are VARIANTs, so neither side's type is fixed by the
        /// signature; callers should check the returned object's type before using it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object NomeDoMes(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object iMes);
        
        /// <summary>
        /// lvwLista crosses by reference as an IDispatch pointer, and aElementos is an array passed
        /// by reference, so the callee may replace either one. Key, Tag and Icon are optional
        /// in/out VARIANTs that can be omitted from C#; when they are given, they are copied back
        /// after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaListView(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object lvwLista, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref System.Array aElementos, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            ref object Key, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            ref object Tag, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            ref object Icon);
        
        /// <summary>
        /// iIndice is an optional in/out 16-bit value defaulting to 0, and fForm is an optional
        /// by-reference IDispatch. The last three parameters are by-value: a bool that defaults to
        /// false and two BSTRs that default to "item" and "itens". Because by-value defaults follow
        /// the by-reference optionals, named arguments make calls that set only the later values
        /// clearer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaListView2(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object lvwLista, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref System.Array aElementos, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((System.Int16)(0)), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref short iIndice, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object fForm, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bMontaStatus = false, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string s1ocor = "item", 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sVariasOcor = "itens");
        
        /// <summary>
        /// Both the input and the result are VARIANTs. The signature does not say what the returned
        /// object will contain.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object NomeGenerico(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object txt);
        
        /// <summary>
        /// sArq is a required BSTR. sNomeProduto is an optional in/out BSTR through which the
        /// callee can return a second string alongside the VARIANT result. FileInformation returns
        /// comparable outputs through three required by-reference strings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object FileVersion(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sArq, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sNomeProduto);
        
        /// <summary>
        /// oForm is passed by reference as an IDispatch pointer, so the callee receives the
        /// caller's object and may replace the reference on return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaReadOnlyForm(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object oForm);
        
        /// <summary>
        /// This read-only property occupies its declared position between two methods, so its
        /// getter takes a vtable slot at that point in the order. The property and its getter carry
        /// the same DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        CSysCom pSysComInterno {
            // The getter's result is marshaled as a COM interface pointer and wrapped as CSysCom.
            // The interface exposes no setter, so the value can only be read here.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        
        /// <summary>
        /// Takes a required BSTR and returns a VARIANT; there are no optional or by-reference
        /// parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object FileDescription(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sArq);
        
        /// <summary>
        /// Returns a value of the VBA.VbMsgBoxResult enumeration. Botoes is an optional
        /// VBA.VbMsgBoxStyle, and vTitulo is an optional VARIANT that can be omitted independently
        /// of Botoes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        VBA.VbMsgBoxResult MsgBox(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vMensagem, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute()] 
            VBA.VbMsgBoxStyle Botoes, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vTitulo);
        
        /// <summary>
        /// Takes the routine name as a BSTR, then the error code, description and source as three
        /// separate VARIANTs, and finally an optional title with a default. These same four leading
        /// parameters appear in GravaLog2, so a caller can pass one set of values to both.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TrataErro2(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sRotina, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vCodErro, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vDescrErro, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vOrigErro, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sTituloJanela = "");
        
        /// <summary>
        /// Expressao is required and Formato is optional, both as VARIANTs. The two trailing VBA
        /// enums default to vbSunday and vbFirstJan1 when omitted. The result is a VARIANT, so
        /// callers receive an object whose type is decided by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Format(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Expressao, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Formato, 
            [System.Runtime.InteropServices.InAttribute()] 
            VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, 
            [System.Runtime.InteropServices.InAttribute()] 
            VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);
        
        /// <summary>
        /// None of the three by-reference BSTRs is optional, so every caller must supply three
        /// string variables. The callee's values are copied back into those variables on return,
        /// which makes them the only way results come out of this void method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FileInformation(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sArq, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sVersao, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sNomeProduto, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sDescricao);
        
        /// <summary>
        /// Takes no arguments and returns an IDispatch pointer as a plain object. Callers must cast
        /// it to a known interface or invoke it late-bound to use it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809370)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object CreateCAutoModulosOffLine();
        
        /// <summary>
        /// Takes three required BSTRs and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaImpressoraSistema(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sDeviceName, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sDriverName, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sPort);
        
        /// <summary>
        /// pPrinterDevice, pPrinterDriver and pPrinterPort are read-only string properties with
        /// their own DispIds; the interface declares no setter for any of them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        string pPrinterDevice {
            // The getter returns a BSTR, which the runtime turns into a managed string.
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only, with the same BSTR getter shape as pPrinterDevice.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        string pPrinterDriver {
            // The getter's BSTR result becomes a managed string.
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only, and the last of the three string properties in declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        string pPrinterPort {
            // The getter's BSTR result becomes a managed string.
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        
        /// <summary>
        /// Has the same four parameters as the leading part of TrataErro2 but no window title, and
        /// returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaLog2(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sRotina, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vCodErro, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vDescrErro, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vOrigErro);
        
        /// <summary>
        /// Takes no arguments and returns a bool, which crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CarregaDGID109();
        
        /// <summary>
        /// Takes a VARIANT and returns an unsigned byte in the range 0 to 255. The CalculaDigito10
        /// signature returns a short instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte CalculaDigito11(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object Numero);
        
        /// <summary>
        /// Accepts any value as a VARIANT and returns an IDispatch pointer as an object that
        /// callers must cast or call late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object RetornaUserControl(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object oUser);
        
        /// <summary>
        /// Both leading values are VARIANTs, and the trailing bool defaults to true. The result is
        /// a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809387)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FormataProtocolo(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vTipoProtocolo, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object vNroProtocolo, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bTituloComNumero = true);
        
        /// <summary>
        /// Takes a required BSTR and a bool that defaults to true, and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809388)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AbrirPaginaInternet(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sEndereco, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bFontUnderline = true);
        
        /// <summary>
        /// All three BSTR arguments are required, and the bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SendMail(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sWindow, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sAssunto, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sMsg);
        
        /// <summary>
        /// Returns a verWin value. All three parameters are optional in/out: two BSTRs and a 32-bit
        /// int, each written back to the caller's variable when one is supplied.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        verWin VersaoWindows(
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sNro, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string sNome, 
            [System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref int lPlataforma);
        
        /// <summary>
        /// The object is passed by reference as an IDispatch pointer, so the callee may replace the
        /// caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ImprimirRTF(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref object oRichTextBox);
        
        /// <summary>
        /// Unlike ImprimirRTF, the IDispatch argument here is passed by value, so the caller's
        /// reference cannot be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ImprimirPicture(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            object Pic);
        
        /// <summary>
        /// sArquivos is an array passed by reference, so the callee can replace it. The bool result
        /// crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Zipar(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sArquivoZip, 
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref System.Array sArquivos);
        
        /// <summary>
        /// Takes one VARIANT and returns a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ForDCompCob(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object DataCompet);
        
        /// <summary>
        /// Has the same shape as ForData, a VARIANT plus a bool that defaults to false, returning a
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ForCompetencia(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] 
            object sDataCompet, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bSemBarras = false);
        
        /// <summary>
        /// Maps a BSTR to an array; EncodeBase64 goes the other way, from an array to a BSTR. The
        /// element type of the returned array is not fixed by the signature, so callers must check
        /// or cast it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.Array DecodeBase64(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string iStrbase64);
        
        /// <summary>
        /// The array is passed by reference, so the callee may replace the caller's array as well
        /// as returning the BSTR result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EncodeBase64(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] 
            ref System.Array bytImagem);
        
        /// <summary>
        /// Takes one BSTR and returns one BSTR; this is the last declared member, so it occupies
        /// the final vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string XMLToText(
            [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sXML);
    }
}
