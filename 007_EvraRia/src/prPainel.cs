/*
 * Declares the managed view of a panel control that lives in a COM library. The _prPainel
 * interface lists the control's properties and one plain method, and prPainelClass is the
 * creatable class that implements them together with a MouseUp event. No member has a managed
 * body: the runtime forwards each call to the COM object, matching late-bound calls by DispId and
 * early-bound calls by the interface's slot order. Each property is a get_ and set_ pair sharing
 * one DispId, while SetaControle and MostraControle are indexed and have only a setter. Every
 * setter takes its value by reference, so callers always pass variables.
 */
namespace EvraRia {
    /// <summary>
    /// This interface is imported rather than defined here: ComImport plus the Guid make the
    /// runtime bind calls to the existing COM type, so the Guid must stay as it is or every call
    /// fails to find the interface.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("C4571AEC-B3D4-11D7-AE48-0040A70482AC")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.ComConversionLossAttribute()]
    public interface _prPainel {
        
        /// <summary>
        /// Setter with no matching getter, indexed by indcontr. Both arguments are by reference, so
        /// callers must pass assignable variables, not literals. The hosted object is marshalled as
        /// IDispatch, so it must be a COM-visible object that exposes late binding.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        void set_SetaControle([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short indcontr, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p1);
        
        /// <summary>
        /// A getter and setter sharing one DispId form a single COM property; FixaBarraVert here
        /// and in the next member are the same property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        bool get_FixaBarraVert();
        
        /// <summary>
        /// The value goes in by reference with In and Out, so the control may write back into the
        /// caller's variable after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        void set_FixaBarraVert([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// FixaBarraHori is the horizontal counterpart of FixaBarraVert and shares DispId
        /// 1745027079 between its getter and setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        bool get_FixaBarraHori();
        
        /// <summary>
        /// This is the setter half of FixaBarraHori. Because the argument is ref, a caller cannot
        /// pass the literal true. It writes bool b = true; and then calls set_FixaBarraHori(ref b),
        /// and it should read b again only if it cares what the control left there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        void set_FixaBarraHori([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// QuebraBarraVert and QuebraBarraHori each read and write one boolean property through a
        /// shared DispId, like the Fixa pair above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        bool get_QuebraBarraVert();
        
        /// <summary>
        /// This is paired with get_QuebraBarraVert through DispId 1745027078, and a late-bound
        /// write to QuebraBarraVert resolves to this member. Changing one of the two DispIds
        /// without the other would split the property into two unrelated entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void set_QuebraBarraVert([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// This reads the horizontal Quebra flag. In COM interop a bool defaults to VARIANT_BOOL,
        /// so the control's 16-bit true or false value comes back as an ordinary C# bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        bool get_QuebraBarraHori();
        
        /// <summary>
        /// This is the last of the four boolean properties, whose DispIds run from 1745027080 down
        /// to 1745027077. Declaration order in a ComImport interface sets the vtable slot each
        /// early-bound call uses, so inserting or moving a member here sends calls to the wrong
        /// routine.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        void set_QuebraBarraHori([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// COM short maps to a 16-bit value, so a percentage passed here must fit in System.Int16
        /// on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        short get_PercentualLargura1();
        
        /// <summary>
        /// This takes the width percentage as a ref short. A caller holding an int must cast it
        /// first, for example short w = (short)60. Values above 32767 cannot be expressed, and an
        /// unchecked cast of 40000 wraps to -25536 before the call is made.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        void set_PercentualLargura1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// Only PercentualLargura1 and PercentualLargura3 are exposed for width. Each pair of get
        /// and set calls is one property keyed by its DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        short get_PercentualLargura3();
        
        /// <summary>
        /// This is the setter for PercentualLargura3, with DispId 1745027075, one below
        /// PercentualLargura1's 1745027076. The declaration adds no range check, so the short the
        /// caller holds is exactly what the control receives.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        void set_PercentualLargura3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// Height percentages are exposed as PercentualAltura1 and PercentualAltura2, each a 16-bit
        /// property with a shared getter and setter DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        short get_PercentualAltura1();
        
        /// <summary>
        /// This is tied to get_PercentualAltura1 by DispId 1745027074. It returns nothing besides
        /// the by-reference argument, so reading the getter afterwards shows the value the control
        /// actually kept.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        void set_PercentualAltura1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// This returns the second height percentage directly as a short, with no by-reference
        /// argument. Getters can therefore be used inside an expression, while setters always need
        /// a separate statement and a variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        short get_PercentualAltura2();
        
        /// <summary>
        /// This closes the run of percentage properties, whose DispIds go from 1745027076 for
        /// PercentualLargura1 down to 1745027073 here. Each getter sits directly before its setter
        /// in slot order, and that order must be kept.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_PercentualAltura2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// Estilo is typed as the library enum enEstiloPainel, so values cross the boundary as that
        /// enum's underlying integer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        EvraRia.enEstiloPainel get_Estilo();
        
        /// <summary>
        /// This takes an enEstiloPainel by reference, so the caller needs a variable of that enum
        /// type, as in enEstiloPainel e = ...; set_Estilo(ref e). A plain integer must be cast to
        /// the enum before it can be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        void set_Estilo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref EvraRia.enEstiloPainel p0);
        
        /// <summary>
        /// Indexed setter with no getter: indcontr selects the hosted control and p1 shows or hides
        /// it. Both arguments are passed by reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        void set_MostraControle([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short indcontr, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p1);
        
        /// <summary>
        /// The Controle1 to Controle4 properties carry strings marshalled as BSTR. The setter comes
        /// before the getter in slot order, unlike the boolean and short properties above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        void set_Controle1([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This returns Controle1 as a BSTR. The marshaller converts it to a managed string and
        /// frees the unmanaged copy, so the caller only holds the managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Controle1();
        
        /// <summary>
        /// This writes the Controle2 string. As a ref BSTR, the string is copied out to the
        /// control, and because of In and Out a possibly new string is copied back into the
        /// caller's variable when the call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        void set_Controle2([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This shares DispId 1745027084 with set_Controle2. The four string properties take
        /// DispIds 1745027085 down to 1745027082 as the number in their name rises from 1 to 4.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Controle2();
        
        /// <summary>
        /// A null string passed here crosses as a null BSTR. How the control treats that is decided
        /// inside the control, not by this declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        void set_Controle3([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// Return-value marshalling is declared on the getter separately from the setter's
        /// parameter marshalling. Both must say BStr for the property to read and write the same
        /// string form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Controle3();
        
        /// <summary>
        /// This is the last string setter. Like the other string setters, its slot comes before its
        /// getter's, so this set-then-get order must survive any edit to the list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        void set_Controle4([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This returns the Controle4 string. Every call crosses the COM boundary and builds a new
        /// managed string, so a caller reading it repeatedly can keep the result in a local.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Controle4();
        
        /// <summary>
        /// MousePointer is a 16-bit property. It shares DispId 1745027087 between its getter and
        /// setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        short get_MousePointer();
        
        /// <summary>
        /// This writes MousePointer as a ref short. The meaning of each number is set by the
        /// control, not here, so the declaration passes any 16-bit value through unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        void set_MousePointer([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// This is a plain method, not a property accessor: it has no SpecialName and its DispId
        /// lies outside the 1745027xxx range used by the properties. It takes no arguments and
        /// returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        void RetornaCtrlsInt();
    }
    
    /// <summary>
    /// This is the coclass the host creates. ComImport with this Guid makes construction go through
    /// COM activation of the registered control, so the type must be registered on the machine
    /// where it runs.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.ComSourceInterfacesAttribute(
        @"EvraRia.__prPainel" + 
        "\0\0")]
    [global::System.Runtime.InteropServices.GuidAttribute("C4571AED-B3D4-11D7-AE48-0040A70482AC")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    public class prPainelClass : EvraRia._prPainel, EvraRia.prPainel, EvraRia.__prPainel_Event {
        
        /// <summary>
        /// Every member is extern with InternalCall and has no managed body; the runtime forwards
        /// each call to the COM object. Each DispId must match the one on the interface member of
        /// the same name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        public virtual extern bool get_FixaBarraVert();
        
        /// <summary>
        /// As on the interface, the argument is by reference with In and Out, so any value the
        /// control writes back lands in the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        public virtual extern void set_FixaBarraVert([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// This uses the same DispId, 1745027079, as the interface getter of the same name. Calling
        /// it on a prPainelClass instance reads the same horizontal Fixa flag as a call through
        /// _prPainel.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        public virtual extern bool get_FixaBarraHori();
        
        /// <summary>
        /// Like every member of this class, it is public virtual extern with no body. There is
        /// nothing managed to step into when debugging, and all behaviour lives in the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        public virtual extern void set_FixaBarraHori([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// This returns the vertical Quebra flag. Its signature is identical to the interface
        /// member's, so the COM boolean converts to a C# bool the same way on both paths.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        public virtual extern bool get_QuebraBarraVert();
        
        /// <summary>
        /// Its signature must match the interface member exactly, including In and Out on the ref
        /// bool, for this class member to serve as that member's implementation.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        public virtual extern void set_QuebraBarraVert([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// This carries DispId 1745027077, the lowest of the four boolean properties. It must stay
        /// equal to the interface value, or late-bound and early-bound reads would reach different
        /// properties.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        public virtual extern bool get_QuebraBarraHori();
        
        /// <summary>
        /// Because the argument is ref, a caller cannot pass a property such as another control's
        /// Visible directly. It must first copy that value into a local bool and pass the local.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        public virtual extern void set_QuebraBarraHori([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// This returns the first width percentage as a short. Widening to int is implicit, so an
        /// expression such as 100 - value needs no cast, although its result is an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        public virtual extern short get_PercentualLargura1();
        
        /// <summary>
        /// Writing this needs a short variable, so an int expression such as total / 2 must be cast
        /// back to short. With total 70000, the quotient 35000 already exceeds the 32767 limit.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        public virtual extern void set_PercentualLargura1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// This returns PercentualLargura3 as a short. The class has no fields, so every call asks
        /// the control rather than a copy held on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern short get_PercentualLargura3();
        
        /// <summary>
        /// Setting both width properties takes two separate calls, each its own crossing into the
        /// control. Nothing in these declarations groups the pair into one change.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern void set_PercentualLargura3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// DispId 1745027074 ties this getter to set_PercentualAltura1 below and to the interface
        /// member of the same name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        public virtual extern short get_PercentualAltura1();
        
        /// <summary>
        /// This uses ref short like the other numeric setters. A literal such as 30 must go into a
        /// variable first, as in short h = 30; set_PercentualAltura1(ref h).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        public virtual extern void set_PercentualAltura1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// This returns the second height percentage under DispId 1745027073, the lowest of the
        /// four percentage DispIds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        public virtual extern short get_PercentualAltura2();
        
        /// <summary>
        /// This writes the second height percentage. The two height setters are separate calls, so
        /// the control receives the first change before the second one arrives.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        public virtual extern void set_PercentualAltura2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// The enum value travels as its underlying integer, so an out-of-range cast reaches the
        /// control unchecked by this declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual extern EvraRia.enEstiloPainel get_Estilo();
        
        /// <summary>
        /// The enum is passed by reference, so the caller's enEstiloPainel variable may come back
        /// changed. Reading get_Estilo afterwards shows the style the control now holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual extern void set_Estilo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref EvraRia.enEstiloPainel p0);
        
        /// <summary>
        /// The indexed show or hide setter keeps the same argument order as on the interface, with
        /// the index first and the flag second.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        public virtual extern void set_MostraControle([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short indcontr, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p1);
        
        /// <summary>
        /// The string accessors keep BSTR marshalling on both the parameter and the return value.
        /// Dropping the MarshalAs would change how the string is passed across the boundary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        public virtual extern void set_Controle1([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This is the getter for Controle1 under DispId 1745027085. It follows its setter here,
        /// mirroring the interface, although this class's member order does not itself set any
        /// slots.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Controle1();
        
        /// <summary>
        /// This passes the Controle2 text by reference as a BSTR. A string local is required,
        /// because a string literal cannot be passed by ref.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        public virtual extern void set_Controle2([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// Each read converts the BSTR into a new managed string. Two reads should therefore be
        /// compared with == or Equals, never with object.ReferenceEquals.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Controle2();
        
        /// <summary>
        /// DispId 1745027083 must equal the interface member's. If it differed, a call through
        /// prPainelClass and a call through _prPainel would reach different properties.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        public virtual extern void set_Controle3([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This returns Controle3 converted from a BSTR. A null BSTR from the control becomes a
        /// null managed string, so callers should not assume the result is non-null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Controle3();
        
        /// <summary>
        /// This is the fourth and last string setter, with DispId 1745027082. Like the others, it
        /// sends the caller's string in and copies any returned string back into the same variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        public virtual extern void set_Controle4([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref string p0);
        
        /// <summary>
        /// This reads Controle4 under DispId 1745027082, which it shares with the setter above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Controle4();
        
        /// <summary>
        /// This returns the control's MousePointer setting as a 16-bit value. Its DispId,
        /// 1745027087, is the highest property DispId in the class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        public virtual extern short get_MousePointer();
        
        /// <summary>
        /// This sets MousePointer through a ref short. The class hands the number straight to the
        /// control without checking it against any list of values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        public virtual extern void set_MousePointer([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        
        /// <summary>
        /// This shares DispId 1610809374 with the interface method, so late-bound and early-bound
        /// calls reach the same routine.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        public virtual extern void RetornaCtrlsInt();
        /// <summary>
        /// This indexed setter hands the control an object for position indcontr. Marshalling as
        /// IDispatch means a managed object passed here is exposed through a COM callable wrapper.
        /// It is declared last in this class, after RetornaCtrlsInt, while the interface lists it
        /// first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        public virtual extern void set_SetaControle([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short indcontr, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p1);
        /// <summary>
        /// MouseUp comes from the __prPainel_Event interface this class implements. Adding or
        /// removing a handler is forwarded by the runtime like the other extern members, linking it
        /// to the __prPainel source interface named in ComSourceInterfaces. The
        /// __prPainel_MouseUpEventHandler delegate fixes each handler's signature.
        /// </summary>
        public virtual extern event __prPainel_MouseUpEventHandler MouseUp;
    }
}
