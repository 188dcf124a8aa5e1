/*
 * Wraps a COM list control in an imported class whose extern, InternalCall members forward every
 * call to the object created from the class Guid. Items are managed by 16-bit indexes, through
 * RemoveItem, AddItem, the indexed List property and Linha, together with Clear and Refresh.
 * Properties appear as get_ and set_ pairs that share a DispId. Strings cross the boundary as
 * BSTRs.
 */
namespace EvraRia {
    /// <summary>
    /// Unlike prCPFCNPJClass, this class declares no DefaultMember, so invoking it without a member
    /// name does not select a property. Its events come from the __prCombo source interface named
    /// in ComSourceInterfaces.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("4FD213D7-3472-11D7-ADFC-0040A70482AC")]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prCombo\u0000\u0000")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class prComboClass : _prCombo, prCombo, __prCombo_Event {

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(-552)]
        public virtual extern void About();

        /// <summary>
        /// ChangeTimer is a 32-bit integer property. The managed side places no limit on it, so the
        /// control decides what a zero or negative value does.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027103)]
        public virtual extern int get_ChangeTimer();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027103)]
        public virtual extern void set_ChangeTimer([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809377)]
        public virtual extern void Refresh();

        /// <summary>
        /// UsarHistorico and NomeChaveHistorico are separate properties with separate DispIds.
        /// Setting one does not change the other on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027093)]
        public virtual extern bool get_UsarHistorico();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027093)]
        public virtual extern void set_UsarHistorico([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027092)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_NomeChaveHistorico();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027092)]
        public virtual extern void set_NomeChaveHistorico([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Size takes Width and Height by ref with In and Out. The control receives both values and
        /// any values it writes back are copied into the caller's variables, so callers should read
        /// them again after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809393)]
        public virtual extern void Size([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref float Width, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref float Height);

        /// <summary>
        /// Index is a short, so only positions from -32768 to 32767 can be passed. A larger int
        /// must be cast, and the cast wraps the value instead of raising an error.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809396)]
        public virtual extern void RemoveItem([System.Runtime.InteropServices.In()] short Index);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809399)]
        public virtual extern void Clear();

        /// <summary>
        /// Index defaults to -1. When a caller omits it, the compiler inserts -1 at the call site
        /// and the control receives that value. Any other meaning of -1 is decided by the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809400)]
        public virtual extern void AddItem([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Item, [System.Runtime.InteropServices.In()] short Index = -1);

        /// <summary>
        /// get_List and set_List share a DispId, which makes them one indexed property. The getter
        /// takes Index by ref, while the setter takes Index by ref and then the new text as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_List([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref short Index);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027078)]
        public virtual extern void set_List([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref short Index, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Linha takes its index by value as a short, unlike the by-ref index of List. It returns a
        /// BSTR from the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809432)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string Linha([System.Runtime.InteropServices.In()] short indice);
    }
}
