namespace ObveTra {
    using System.Reflection;
    
    using System.Runtime.CompilerServices;
    
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Creatable COM class; ClassInterfaceType.None means no class interface is generated, so
    /// members are reached only through the _PRCollection and PRCollection interfaces, and their
    /// dispatch ids must stay as declared.
    /// </summary>
    [GuidAttribute("59B1818F-3F4B-4D60-8F9D-7CF6FFE32E4E")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComImportAttribute()]
    public class PRCollectionClass : _PRCollection, PRCollection {
        
        /// <summary>
        /// Key, Before and After are optional VARIANTs; when a caller leaves them out, interop
        /// passes them as missing rather than as null, so COM sees an absent argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809346)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        public virtual extern object Add([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Item, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Key, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Before, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object After);
        
        /// <summary>
        /// Index is a VARIANT, so the collection receives whatever type the caller passes, such as
        /// a number or a key string, and interprets it itself.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        public virtual extern object Remove([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Declared as get_Exist with SpecialName instead of as a C# property, because it takes an
        /// Index argument; callers must invoke it as a method.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [DispIdAttribute(1745027072)]
        public virtual extern bool get_Exist([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Index);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809348)]
        public virtual extern void Clear();
    }
    
    /// <summary>
    /// No FCanCreate flag is declared on this class, unlike PRCollectionClass.
    /// </summary>
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComImportAttribute()]
    [GuidAttribute("997214C7-23BD-11D7-ADEA-0040A70482AC")]
    public class PRDataBaseClass : _PRDataBase, PRDataBase {
        
        /// <summary>
        /// Returns the record set as a plain IDispatch object, so callers get late binding;
        /// OpenPRRecordSet at line 65 takes the same arguments and returns the typed PRRecordSet.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809354)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        public virtual extern object OpenRecordSet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Tipo, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object LockEdit);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809355)]
        public virtual extern void Execute([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809356)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        public virtual extern object RetornaDAODataBase();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809357)]
        public virtual extern void CloseDB();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809358)]
        public virtual extern void ForcarAtualizacaoTabelasNoProximoSQL();
        
        /// <summary>
        /// Marshalled as an interface pointer, so the result can be used directly as PRRecordSet
        /// without late-bound calls.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809364)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        public virtual extern PRRecordSet OpenPRRecordSet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Tipo, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object LockEdit);

        // The class interface's properties and events, which this class lacked.
        [DispId(1745027076)]
        public virtual extern bool BancoAberto { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027076)] get; }
        [DispId(1745027075)]
        public virtual extern string Name { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745027074)]
        public virtual extern int RecordsAffected { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] get; }
        [DispId(1745027073)]
        public virtual extern bool VerificarTabelasNoGDD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] [param: In] set; }
        [DispId(1745027072)]
        public virtual extern string UltimaMsgAviso { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    }
    
    /// <summary>
    /// Hidden interface declaring the full database surface, including properties that
    /// PRDataBaseClass does not redeclare; every dispatch id here must equal the one on the class
    /// for the same method.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("997214C6-23BD-11D7-ADEA-0040A70482AC")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public interface _PRDataBase {
        [DispIdAttribute(1610809354)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object OpenRecordSet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Tipo, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object LockEdit);
        
        [DispIdAttribute(1610809355)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Execute([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes);
        
        [DispIdAttribute(1610809356)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object RetornaDAODataBase();
        
        /// <summary>
        /// Read-only, because only a getter is declared; setting it through this interface will not
        /// compile.
        /// </summary>
        [DispIdAttribute(1745027076)]
        bool BancoAberto {
            [DispIdAttribute(1745027076)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1610809357)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CloseDB();
        
        [DispIdAttribute(1745027075)]
        string Name {
            [DispIdAttribute(1745027075)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1745027074)]
        int RecordsAffected {
            [DispIdAttribute(1745027074)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The only database property here that has both a getter and a setter; both accessors
        /// share dispatch id 1745027073, and the setter takes its value as an in parameter.
        /// </summary>
        [DispIdAttribute(1745027073)]
        bool VerificarTabelasNoGDD {
            [DispIdAttribute(1745027073)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            
            [DispIdAttribute(1745027073)]
            [param: InAttribute()]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispIdAttribute(1745027072)]
        string UltimaMsgAviso {
            [DispIdAttribute(1745027072)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1610809358)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ForcarAtualizacaoTabelasNoProximoSQL();
        
        [DispIdAttribute(1610809364)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        PRRecordSet OpenPRRecordSet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Comando, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Tipo, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Opcoes, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object LockEdit);
    }
    
    /// <summary>
    /// DefaultMemberAttribute("Value") lets C# and late-bound callers use the field's default
    /// member, which is Value with dispatch id 0.
    /// </summary>
    [GuidAttribute("4F742927-7C92-11D7-AE33-0040A70482AC")]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComImportAttribute()]
    [DefaultMemberAttribute("Value")]
    public class PRFieldClass : _PRField, PRField {
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809345)]
        public virtual extern void AppendChunk([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object Origem);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        public virtual extern object GetChunk([InAttribute()] [OutAttribute()] ref int offSet, [InAttribute()] [OutAttribute()] ref int Bytes);

        // The class interface's properties and events, which this class lacked.
        [DispId(1745027072)]
        public virtual extern object Name { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        [DispId(0)]
        public virtual extern object Value { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        [DispId(1745027074)]
        public virtual extern int FieldSize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] get; }
    }
    
    /// <summary>
    /// Hidden interface whose dispatch ids must match those declared on PRFieldClass, because
    /// late-bound calls are routed by id rather than by name.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("4F742926-7C92-11D7-AE33-0040A70482AC")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [DefaultMemberAttribute("Value")]
    public interface _PRField {
        [DispIdAttribute(1745027072)]
        object Name {
            [DispIdAttribute(1745027072)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            
            [DispIdAttribute(1745027072)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// DispId 0 makes Value the default member, matching DefaultMemberAttribute("Value"), so
        /// late-bound callers that index or read the field without naming a member reach this
        /// property; changing the id would break that.
        /// </summary>
        [DispIdAttribute(0)]
        object Value {
            [DispIdAttribute(0)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            
            [DispIdAttribute(0)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispIdAttribute(1610809345)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AppendChunk([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object Origem);
        
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object GetChunk([InAttribute()] [OutAttribute()] ref int offSet, [InAttribute()] [OutAttribute()] ref int Bytes);
        
        [DispIdAttribute(1745027074)]
        int FieldSize {
            [DispIdAttribute(1745027074)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
    }
    
    // PRField___v1: another build of the class interface, left out (README).
#if OBVETRA_OUTRAS_VERSOES
    /// <summary>
    /// Second hidden form of the field interface with a different GUID but the same members and
    /// dispatch ids as PRField___v0; keep the ids identical in both so late-bound calls resolve the
    /// same way whichever one is in use.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("51F0BF64-C39E-11D7-AE48-0040A70482AC")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [DefaultMemberAttribute("Value")]
    public interface PRField___v1 {
        [DispIdAttribute(1745027072)]
        object Name {
            [DispIdAttribute(1745027072)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            
            [DispIdAttribute(1745027072)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispIdAttribute(0)]
        object Value {
            [DispIdAttribute(0)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            
            [DispIdAttribute(0)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispIdAttribute(1610809345)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AppendChunk([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object Origem);
        
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object GetChunk([InAttribute()] [OutAttribute()] ref int offSet, [InAttribute()] [OutAttribute()] ref int Bytes);
        
        [DispIdAttribute(1745027074)]
        int FieldSize {
            [DispIdAttribute(1745027074)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
    }
#endif
    
    /// <summary>
    /// Every method here is an extern call into COM; positioning, editing and search calls act on
    /// the underlying record set's state, and the managed side keeps no state of its own.
    /// </summary>
    [GuidAttribute("4F74292B-7C92-11D7-AE33-0040A70482AC")]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComImportAttribute()]
    public class PRRecordSetClass : _PRRecordSet, PRRecordSet {
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809353)]
        public virtual extern void Edit();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809354)]
        public virtual extern void Delete();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809355)]
        public virtual extern void Update();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809356)]
        public virtual extern void CancelUpdate();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809357)]
        public virtual extern void CloseRSet();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809359)]
        public virtual extern void MoveFirst();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809360)]
        public virtual extern void MoveLast();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809361)]
        public virtual extern void MoveNext();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809362)]
        public virtual extern void MovePrevious();
        
        /// <summary>
        /// The criterion goes to COM as a BSTR; no validation or escaping happens on the managed
        /// side before the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809363)]
        public virtual extern void FindFirst([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809364)]
        public virtual extern void FindLast([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809365)]
        public virtual extern void FindNext([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809366)]
        public virtual extern void FindPrevious([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809369)]
        public virtual extern void AddNew();

        // The class interface's properties and events, which this class lacked.
        [DispId(1745027072)]
        public virtual extern bool EOF { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] get; }
        [DispId(1745027073)]
        public virtual extern int RecordCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] get; }
        [DispId(0), IndexerName("Fields")]
        public virtual extern PRField this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
