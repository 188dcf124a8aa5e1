/*
 * Declares, for .NET code, the managed view of a COM dual interface whose implementation lives in
 * a COM object outside this assembly. Every accessor and method is a runtime-supplied stub with no
 * body, so no logic runs here: each call goes through the runtime callable wrapper to the object's
 * vtable, or for late binding to IDispatch by the listed DISPID. Most members are read/write
 * properties that carry strings as BSTR, codes as 8-, 16- or 32-bit integers, and flags as
 * VARIANT_BOOL. A group of lookup and selection methods takes VARIANT or VARIANT_BOOL arguments
 * and reports a VARIANT_BOOL result, and a read-only 16-bit count sits beside a 16-bit-indexed
 * getter that returns CPVeiculo interface pointers. Vtable slots follow declaration order, so
 * members must not be reordered, inserted or removed unless the server's type library changes in
 * the same way.
 */
namespace EvraRia
{
    /// <summary>
    /// ComImport marks this as a COM-defined interface that managed classes must not implement.
    /// Casting a COM object to it makes the runtime call QueryInterface with the Guid given here,
    /// and an object lacking that IID makes the cast throw InvalidCastException. TypeLibType 0x10
    /// is TypeLibTypeFlags.FHidden, which only hides the type from object browsers and does not
    /// change how calls are made. With no InterfaceType attribute the runtime treats the interface
    /// as dual.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.TypeLibType((short)0x10)]
    [global::System.Runtime.InteropServices.Guid("2A89529A-3886-41F3-8B7E-B679FBE8F742")]
    public interface _CPVeiculo
    {
        /// <summary>
        /// The getter and setter carry the same DISPID as the property. A .NET call through this
        /// typed interface uses only the vtable slot, not this number or the C# name. IDispatch
        /// clients and dynamic callers depend on the number, so it must keep matching the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938434)]
        string Aviso
        {
            // The result arrives as a BSTR, which the marshaler converts into a new managed string
            // and then frees. A null BSTR comes back as null, so a read here can yield null and
            // callers should not assume text.
            [global::System.Runtime.InteropServices.DispId(1073938434)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // [In] makes the setter one-way. A BSTR copy of the managed string goes to the server
            // and is released after the call, so later reassigning the caller's variable never
            // reaches the object. A null string is sent as a null BSTR.
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938434)]
            set;
        }

        /// <summary>
        /// The property is a 16-bit signed integer, so only values from −32768 to 32767 can be
        /// sent. An int outside that range needs an explicit cast, and in an unchecked context
        /// (short)40000 becomes −25536 (40000 − 65536) before it ever reaches the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938435)]
        short IndConsBIN
        {
            [global::System.Runtime.InteropServices.DispId(1073938435)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            // With no MarshalAs, the short crosses as a plain 16-bit value, which is VT_I2 when
            // the call goes through IDispatch.
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938435)]
            set;
        }

        /// <summary>
        /// A bool on a COM interface with no MarshalAs marshals as VARIANT_BOOL. True goes out as
        /// −1 and false as 0, and on a read any nonzero value the server returns is seen as true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938436)]
        bool IndFurtado
        {
            [global::System.Runtime.InteropServices.DispId(1073938436)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938436)]
            set;
        }

        /// <summary>
        /// Reads are live calls into the server, not cached fields. Each get crosses the COM
        /// boundary and allocates a fresh managed string, so a loop that uses this value many times
        /// should copy it into a local once.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938437)]
        string UFplaca
        {
            [global::System.Runtime.InteropServices.DispId(1073938437)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938437)]
            set;
        }

        /// <summary>
        /// A BSTR carries an explicit length, so every character, including an embedded '\0',
        /// survives the trip in both directions, unlike with null-terminated strings.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938438)]
        string Placa
        {
            [global::System.Runtime.InteropServices.DispId(1073938438)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938438)]
            set;
        }

        /// <summary>
        /// The declared type is string, so whatever text is assigned goes to the server as it is.
        /// No parsing, trimming or length check happens on the .NET side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938439)]
        string PlacaEmNumeros
        {
            [global::System.Runtime.InteropServices.DispId(1073938439)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938439)]
            set;
        }

        /// <summary>
        /// A server-side failure is not reported through a return value. A failing HRESULT from
        /// either accessor is turned by the runtime into an exception, usually a COMException
        /// carrying that HRESULT, so property reads and writes belong inside the same error
        /// handling as the method calls below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938440)]
        string Chassi
        {
            [global::System.Runtime.InteropServices.DispId(1073938440)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938440)]
            set;
        }

        /// <summary>
        /// The interface puts no restriction on characters or length for this value, so any
        /// validation has to happen before the setter is called or inside the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938441)]
        string RENAVAM
        {
            [global::System.Runtime.InteropServices.DispId(1073938441)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938441)]
            set;
        }

        /// <summary>
        /// No member in this interface ties this 16-bit code to any of the string properties. The
        /// interface has no logic of its own, so any relation between values exists only if the
        /// server maintains it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938442)]
        short CodSitVeic
        {
            [global::System.Runtime.InteropServices.DispId(1073938442)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938442)]
            set;
        }

        /// <summary>
        /// Like every member, these accessors run on the server object's terms. When the object
        /// lives in a single-threaded apartment and is used from another thread, COM routes the
        /// call through a proxy, and the call completes only when the owning thread processes it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938443)]
        string Motor
        {
            [global::System.Runtime.InteropServices.DispId(1073938443)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938443)]
            set;
        }

        /// <summary>
        /// This and PropCodMunicipio are 32-bit signed integers, while most codes here are 16-bit.
        /// Values above 32767 therefore fit here but would be cut if copied into a short:
        /// (short)70000 yields 4464 (70000 − 65536).
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938444)]
        int CodMunicEmplac
        {
            [global::System.Runtime.InteropServices.DispId(1073938444)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938444)]
            set;
        }

        /// <summary>
        /// A short converts implicitly to int in C#, so reading this into an int loses nothing.
        /// Storing an int back needs an explicit cast; checked((short)x) throws OverflowException
        /// for x = 32768 instead of wrapping to −32768.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938445)]
        short CodTipo
        {
            [global::System.Runtime.InteropServices.DispId(1073938445)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938445)]
            set;
        }

        /// <summary>
        /// This member starts with a lower-case letter, unlike its neighbours. Vtable calls from
        /// .NET ignore member names, so renaming it here would not break binding to the server,
        /// whereas moving it would shift every later slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938446)]
        int codMarca
        {
            [global::System.Runtime.InteropServices.DispId(1073938446)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938446)]
            set;
        }

        /// <summary>
        /// Assignments are not batched. Setting this and the neighbouring codes one after another
        /// makes one cross-boundary call per assignment, in the order written, so the server sees
        /// each value arrive separately.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938447)]
        short CodEspecie
        {
            [global::System.Runtime.InteropServices.DispId(1073938447)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938447)]
            set;
        }

        /// <summary>
        /// Read through dynamic or reflection instead of this interface, the value comes back as a
        /// boxed Int16, not Int32. Unboxing it with (int)obj throws InvalidCastException, so unbox
        /// it as (short) first and widen afterward.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938448)]
        short CodCarroceria
        {
            [global::System.Runtime.InteropServices.DispId(1073938448)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938448)]
            set;
        }

        /// <summary>
        /// The setter returns nothing. To check what the server stored after an assignment, read
        /// the property back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938449)]
        short CodCor
        {
            [global::System.Runtime.InteropServices.DispId(1073938449)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938449)]
            set;
        }

        /// <summary>
        /// Both accessors share one DISPID, so IDispatch::Invoke tells a read from a write only by
        /// the DISPATCH_PROPERTYGET or DISPATCH_PROPERTYPUT flag.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938450)]
        short CodCombustivel
        {
            [global::System.Runtime.InteropServices.DispId(1073938450)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938450)]
            set;
        }

        /// <summary>
        /// Under the dual-interface vtable layout each accessor is its own slot. A read/write
        /// property such as this one takes two slots and each read-only property further down takes
        /// one, so adding or dropping an accessor anywhere shifts every member after it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938451)]
        short CodProcedencia
        {
            [global::System.Runtime.InteropServices.DispId(1073938451)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938451)]
            set;
        }

        /// <summary>
        /// The property is stored as a 16-bit number. Arithmetic such as x + 1 on a short gives an
        /// int in C#, so assigning the result back requires (short)(x + 1).
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938452)]
        short AnoFabricacao
        {
            [global::System.Runtime.InteropServices.DispId(1073938452)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938452)]
            set;
        }

        /// <summary>
        /// This is an independent read/write slot with its own DISPID. Writing it sends only this
        /// value to the server.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938453)]
        short AnoModelo
        {
            [global::System.Runtime.InteropServices.DispId(1073938453)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938453)]
            set;
        }

        /// <summary>
        /// The property is typed as string, not a number, so the .NET side accepts any text. Code
        /// that parses it should pass an explicit CultureInfo, because "1,5" parses as 1.5 under
        /// pt-BR but as 15 under en-US, where the comma is read as a thousands separator.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938454)]
        string Potencia
        {
            [global::System.Runtime.InteropServices.DispId(1073938454)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938454)]
            set;
        }

        /// <summary>
        /// The range is the same 16-bit range as the other short codes. A negative value can be
        /// represented, and nothing in the interface rejects it before the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938455)]
        short Cilindradas
        {
            [global::System.Runtime.InteropServices.DispId(1073938455)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938455)]
            set;
        }

        /// <summary>
        /// Values in this group of string properties reach the server as text, so the server, not
        /// .NET, decides which formats it accepts. Comparing them as strings orders "10" before
        /// "9", so parse them before sorting or comparing numerically.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938456)]
        string CMT
        {
            [global::System.Runtime.InteropServices.DispId(1073938456)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938456)]
            set;
        }

        /// <summary>
        /// Each read returns a new string object even when the value has not changed, so compare
        /// two reads with string.Equals, not reference equality.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938457)]
        string PBT
        {
            [global::System.Runtime.InteropServices.DispId(1073938457)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938457)]
            set;
        }

        /// <summary>
        /// string.IsNullOrEmpty is the appropriate test on a value read here, because the marshaler
        /// maps a null BSTR to null rather than to an empty string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938458)]
        string CapCarga
        {
            [global::System.Runtime.InteropServices.DispId(1073938458)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938458)]
            set;
        }

        /// <summary>
        /// Each assignment allocates a BSTR copy for the duration of the call. Large strings are
        /// therefore copied once on every set and once on every get, which adds up when values are
        /// written or read in tight loops.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938459)]
        string Lotacao
        {
            [global::System.Runtime.InteropServices.DispId(1073938459)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938459)]
            set;
        }

        /// <summary>
        /// The value is kept as text, so whatever format the server uses passes through unchanged.
        /// The marshaler applies no culture or type conversion.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938460)]
        string SAMDultAtualizacao
        {
            [global::System.Runtime.InteropServices.DispId(1073938460)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938460)]
            set;
        }

        /// <summary>
        /// If this code is mapped to a C# enum, declare the enum with short as its underlying type
        /// so that casts in both directions stay lossless.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938461)]
        short PropFisJur
        {
            [global::System.Runtime.InteropServices.DispId(1073938461)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938461)]
            set;
        }

        /// <summary>
        /// Punctuation in the assigned text is sent exactly as given. Two strings that differ only
        /// in dots or dashes therefore reach the server as different values.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938462)]
        string PropCPFCNPJ
        {
            [global::System.Runtime.InteropServices.DispId(1073938462)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938462)]
            set;
        }

        /// <summary>
        /// The text crosses as UTF-16 inside a BSTR, the same encoding .NET strings use, so
        /// accented characters pass through without any code-page conversion.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938463)]
        string PropNome
        {
            [global::System.Runtime.InteropServices.DispId(1073938463)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938463)]
            set;
        }

        /// <summary>
        /// The only length limit on this side is the BSTR's 32-bit length prefix. If the server
        /// keeps a shorter field, any truncation or rejection happens there, not in the marshaler.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938464)]
        string PropEndereco
        {
            [global::System.Runtime.InteropServices.DispId(1073938464)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938464)]
            set;
        }

        /// <summary>
        /// Case and spacing are preserved exactly. Any normalisation, such as trimming or
        /// upper-casing, must be done before the assignment.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938465)]
        string PropMunicipio
        {
            [global::System.Runtime.InteropServices.DispId(1073938465)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938465)]
            set;
        }

        /// <summary>
        /// Unlike the 16-bit codes around it, this is a 32-bit int. It marshals as VT_I4 under late
        /// binding and accepts values up to 2,147,483,647, and assigning it from a short widens
        /// without loss.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938466)]
        int PropCodMunicipio
        {
            [global::System.Runtime.InteropServices.DispId(1073938466)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938466)]
            set;
        }

        /// <summary>
        /// Because the value is a string, leading zeros survive. Parsing "01234" into an int gives
        /// 1234, and formatting that number back yields "1234", which loses the zero.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938467)]
        string PropCEP
        {
            [global::System.Runtime.InteropServices.DispId(1073938467)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938467)]
            set;
        }

        /// <summary>
        /// PropUF and UFplaca are separate members with separate DISPIDs. Assigning one sends
        /// nothing for the other.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938468)]
        string PropUF
        {
            [global::System.Runtime.InteropServices.DispId(1073938468)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938468)]
            set;
        }

        /// <summary>
        /// This string has its own setter, so callers can overwrite it as well as read it. Nothing
        /// in this interface recomputes it from codDarca or any other member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938469)]
        string DescrMarca
        {
            [global::System.Runtime.InteropServices.DispId(1073938469)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938469)]
            set;
        }

        /// <summary>
        /// The value is a BSTR in both directions, so the difference between null and text is kept
        /// on the round trip.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938470)]
        string DescrProcedencia
        {
            [global::System.Runtime.InteropServices.DispId(1073938470)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938470)]
            set;
        }

        /// <summary>
        /// When this is accessed through dynamic, the name is first resolved with
        /// IDispatch::GetIDsOfNames and the call is then made with the DISPID returned. The C#
        /// spelling matters for that lookup but not for the typed vtable call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938471)]
        string DescrEspecie
        {
            [global::System.Runtime.InteropServices.DispId(1073938471)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938471)]
            set;
        }

        /// <summary>
        /// Like every string property here, a read issues one cross-apartment or in-process COM
        /// call and returns a newly allocated managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938472)]
        string DescrTipo
        {
            [global::System.Runtime.InteropServices.DispId(1073938472)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938472)]
            set;
        }

        /// <summary>
        /// A string property with a getter and a setter under one DISPID, so it occupies two
        /// consecutive vtable slots in declaration order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938473)]
        string DescrCarroceria
        {
            [global::System.Runtime.InteropServices.DispId(1073938473)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938473)]
            set;
        }

        /// <summary>
        /// Writes are one-way under [In]. The server cannot hand back a changed value through this
        /// setter, so only a later read reflects what it keeps.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938474)]
        string DescrCor
        {
            [global::System.Runtime.InteropServices.DispId(1073938474)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938474)]
            set;
        }

        /// <summary>
        /// A null assignment here sends a null BSTR, which is distinct from sending text. Code that
        /// means "no value" should pick one form consistently.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938475)]
        string DescrCombustivel
        {
            [global::System.Runtime.InteropServices.DispId(1073938475)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938475)]
            set;
        }

        /// <summary>
        /// No relation to CodSitVeic is declared, so reading both gives two separate server calls
        /// and two independent results.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938476)]
        string DescrSitVeiculo
        {
            [global::System.Runtime.InteropServices.DispId(1073938476)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938476)]
            set;
        }

        /// <summary>
        /// This string is independent of the 32-bit CodMunicEmplac. Writing either one sends only
        /// that value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938477)]
        string DescrMunicEmplac
        {
            [global::System.Runtime.InteropServices.DispId(1073938477)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938477)]
            set;
        }

        /// <summary>
        /// The property is writable as well as readable through this interface. Under VARIANT_BOOL
        /// marshaling, a read of true means the server returned a nonzero value, not necessarily
        /// −1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938478)]
        bool VeiculoCadastrado
        {
            [global::System.Runtime.InteropServices.DispId(1073938478)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938478)]
            set;
        }

        /// <summary>
        /// Only a getter is declared, so assigning this property does not compile and it takes a
        /// single vtable slot. Its DISPID lies in a different numeric range from the writable
        /// properties above, and like them it must match the server exactly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        bool IndUsuarioComPrivilegio
        {
            [global::System.Runtime.InteropServices.DispId(1745027074)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// The VARIANT_BOOL result is the method's return value, where −1 is read as true and 0 as
        /// false. The signature does not preserve the HRESULT, so a failing HRESULT throws rather
        /// than producing false, and false and an exception are separate outcomes to handle. The
        /// single flag goes to the server one way as a VARIANT_BOOL.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809348)]
        bool Selecionar([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente);

        /// <summary>
        /// The method takes and returns nothing, so any effect can be seen only through later reads
        /// of the properties. A failing HRESULT still surfaces as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809349)]
        void Limpa();

        /// <summary>
        /// This is a read-only 16-bit value, so at most 32767 can be reported. It is fetched from
        /// the server on every read, so a loop written as i &lt; QtdItensLista makes one COM call
        /// per iteration, and reading the value into a local first avoids that.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        short QtdItensLista
        {
            [global::System.Runtime.InteropServices.DispId(1745027082)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// IndexerName compiles this indexer as a property named ItemLista, which is the name other
        /// .NET languages and reflection see, while C# still writes obj[i]. The 16-bit index goes
        /// in one way, and the result comes back as an interface pointer that the runtime wraps in
        /// a runtime callable wrapper. The COM reference held by that wrapper is released when it
        /// is collected or passed to Marshal.ReleaseComObject.
        /// </summary>
        [global::System.Runtime.CompilerServices.IndexerName("ItemLista")]
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        CPVeiculo this[[param: global::System.Runtime.InteropServices.In] short iIndice]
        {
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1745027081)]
            get;
        }

        /// <summary>
        /// Each argument is typed object and marshaled as a VARIANT, so the runtime picks the
        /// variant type from the boxed value. A string becomes VT_BSTR, an int becomes VT_I4, null
        /// becomes VT_EMPTY, and Type.Missing becomes VT_ERROR with DISP_E_PARAMNOTFOUND. The
        /// server decides how it treats each type, so pass values of the type it expects.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809357)]
        bool Localizar([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca);

        /// <summary>
        /// The method takes no arguments and returns its VARIANT_BOOL only after the server call
        /// finishes. For an object in another apartment, the proxy blocks the calling thread until
        /// that return.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809358)]
        bool MostraTela();

        /// <summary>
        /// This 16-bit code sits outside the block of codes declared earlier, but it behaves the
        /// same: one DISPID for both accessors and a −32768 to 32767 range.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938483)]
        short CodCategoria
        {
            [global::System.Runtime.InteropServices.DispId(1073938483)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938483)]
            set;
        }

        /// <summary>
        /// This is a read/write BSTR property. Nothing here keeps it consistent with CodCategoria;
        /// only the server can relate the two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938484)]
        string DescrCategoria
        {
            [global::System.Runtime.InteropServices.DispId(1073938484)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938484)]
            set;
        }

        /// <summary>
        /// Every member type in this interface is an Automation type (BSTR, VT_UI1, VT_I2, VT_I4,
        /// VARIANT_BOOL, VARIANT or an interface pointer), as a dual interface requires. Any new
        /// member must keep to that set.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938489)]
        string CaptionForm
        {
            [global::System.Runtime.InteropServices.DispId(1073938489)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938489)]
            set;
        }

        /// <summary>
        /// This is a plain read/write BSTR property. Assigning it is a COM call like any other and
        /// can throw on a failing HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938490)]
        string CaptionBotao
        {
            [global::System.Runtime.InteropServices.DispId(1073938490)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938490)]
            set;
        }

        /// <summary>
        /// This flag marshals as VARIANT_BOOL in both directions, so writing true sends −1 and
        /// writing false sends 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938491)]
        bool SemUF
        {
            [global::System.Runtime.InteropServices.DispId(1073938491)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938491)]
            set;
        }

        /// <summary>
        /// JulTransBin, CodTransBin and SeqTransBin are three string members, each with its own
        /// slot and DISPID. Code that sets all three still makes three separate calls, in the order
        /// written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938496)]
        string JulTransBin
        {
            [global::System.Runtime.InteropServices.DispId(1073938496)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938496)]
            set;
        }

        /// <summary>
        /// The value is text, so numeric formatting such as leading zeros or padding is kept
        /// exactly as assigned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938497)]
        string CodTransBin
        {
            [global::System.Runtime.InteropServices.DispId(1073938497)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938497)]
            set;
        }

        /// <summary>
        /// Like the two members above, this string is read and written independently, and no member
        /// here combines the three.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938498)]
        string SeqTransBin
        {
            [global::System.Runtime.InteropServices.DispId(1073938498)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938498)]
            set;
        }

        /// <summary>
        /// This is a 32-bit signed integer ranging from −2,147,483,648 to 2,147,483,647. Assigning
        /// from a long needs an explicit cast that, in an unchecked context, drops the high bits,
        /// so (int)0x1_0000_0001 becomes 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938503)]
        int Pointer
        {
            [global::System.Runtime.InteropServices.DispId(1073938503)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938503)]
            set;
        }

        /// <summary>
        /// This flag uses VARIANT_BOOL. A nonzero value from the server reads as true, and zero
        /// reads as false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938509)]
        bool IndPlacaEspecial
        {
            [global::System.Runtime.InteropServices.DispId(1073938509)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938509)]
            set;
        }

        /// <summary>
        /// This is a read/write BSTR property, independent of Placa. Writing one sends nothing for
        /// the other.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938510)]
        string PlacaQuente
        {
            [global::System.Runtime.InteropServices.DispId(1073938510)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938510)]
            set;
        }

        /// <summary>
        /// This is a separate method with its own slot and DISPID, not a managed overload of
        /// Localizar. The first three arguments follow the same VARIANT rules, and the added fourth
        /// is a one-way VARIANT_BOOL, so callers choose between the two methods by name.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809365)]
        bool Localizar2([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// The second argument is passed by reference in both directions. Its current value is sent
        /// as a VARIANT_BOOL, and whatever the server writes is copied back into the caller's
        /// variable when the call returns, so it must be a variable, not a literal, and it may
        /// differ afterward. If the call throws, do not rely on its value.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809366)]
        bool Selecionar2([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.Out] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] ref bool bLocalizarPlacasEspeciais);

        /// <summary>
        /// This flag is marshaled as VARIANT_BOOL and is read and written independently of
        /// IndRestricaoJudicial.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938516)]
        bool IndRestricaoAdministrativa
        {
            [global::System.Runtime.InteropServices.DispId(1073938516)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938516)]
            set;
        }

        /// <summary>
        /// This is a VARIANT_BOOL flag with its own DISPID. Reads and writes are one COM call each.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938517)]
        bool IndRestricaoJudicial
        {
            [global::System.Runtime.InteropServices.DispId(1073938517)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938517)]
            set;
        }

        /// <summary>
        /// The method takes the same four arguments as Localizar2 plus a fifth one-way
        /// VARIANT_BOOL, under its own slot and DISPID. Its three object arguments still become
        /// VARIANTs chosen from the boxed type.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809374)]
        bool Localizar3([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bLocalizarPlacasEspeciais, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// The second argument works like the one in Selecionar2. The third is a ref object
        /// marshaled as a VARIANT in both directions, so the server can replace both its value and
        /// its variant type, and afterward the variable may hold a boxed bool, a number, null or
        /// something else. Type-check it, for example with an is pattern, before use. Passing a
        /// boxed bool sends VT_BOOL.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [global::System.Runtime.InteropServices.DispId(1610809375)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool Selecionar3([param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bAceitarVeiculoNaoExistente, [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.VariantBool)] [param: global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref bool bLocalizarPlacasEspeciais, [param: global::System.Runtime.InteropServices.In] [param: global::System.Runtime.InteropServices.Out] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);

        /// <summary>
        /// This is the only byte-typed member: an unsigned 8-bit value (VT_UI1) from 0 to 255, so
        /// negative numbers cannot be stored. In an unchecked context (byte)256 becomes 0, and a
        /// cast of −1 becomes 255.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938524)]
        byte PropTipoIdent
        {
            [global::System.Runtime.InteropServices.DispId(1073938524)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938524)]
            set;
        }

        /// <summary>
        /// The value is typed as string, so characters and length pass through unchecked on the
        /// .NET side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938525)]
        string PropNroIdent
        {
            [global::System.Runtime.InteropServices.DispId(1073938525)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938525)]
            set;
        }

        /// <summary>
        /// This is a read/write BSTR property. Null and text are kept distinct in both directions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938526)]
        string PropOrgaoIdent
        {
            [global::System.Runtime.InteropServices.DispId(1073938526)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938526)]
            set;
        }

        /// <summary>
        /// This is the last member, so its slots come after every other member's. A member added
        /// below it would take new slots without shifting existing ones, while an insertion higher
        /// up would move them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938527)]
        string PropUfIdent
        {
            [global::System.Runtime.InteropServices.DispId(1073938527)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            get;
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: global::System.Runtime.InteropServices.In]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1073938527)]
            set;
        }
    }
}
