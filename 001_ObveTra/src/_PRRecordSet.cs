/*
 * Exposes the record set's cursor movement, criteria searches, editing and field reads as calls
 * bound by DispId. Methods sit in the 0x6003xxxx range, EOF and RecordCount in 0x6803xxxx, and
 * Fields at 0. A read loop tests EOF before each row, reads rs["column"].Value and then calls
 * MoveNext.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Class interface of PRRecordSet, written from PRRecordSetClass's methods and the members its
    /// callers read: EOF, RecordCount and Fields("column").Value (Fields is the default member, as in
    /// DAO). No type library of it is in the tree, so the GUID and the DispIds of those three are
    /// given here.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("AC6CA643-8B2A-4D1D-8BA0-99617948006E")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public interface _PRRecordSet {
        
        /// <summary>
        /// Edit and AddNew are named after DAO's calls that begin a change, which Update then
        /// writes or CancelUpdate discards.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809353)]
        void Edit();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809354)]
        void Delete();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809355)]
        void Update();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809356)]
        void CancelUpdate();
        
        /// <summary>
        /// Named CloseRSet rather than Close; the call binds by its DispId, not by its name.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809357)]
        void CloseRSet();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809359)]
        void MoveFirst();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809360)]
        void MoveLast();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809361)]
        void MoveNext();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809362)]
        void MovePrevious();
        
        /// <summary>
        /// The four Find calls take the same criterion string and differ only in where the search
        /// starts and which way it moves.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809363)]
        void FindFirst([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809364)]
        void FindLast([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809365)]
        void FindNext([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809366)]
        void FindPrevious([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sCriterio);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809369)]
        void AddNew();
        
        /// <summary>
        /// EOF has a getter only and holds the first property DispId, 0x68030000.
        /// </summary>
        [DispIdAttribute(1745027072)]
        bool EOF {
            [DispIdAttribute(1745027072)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// RecordCount is get-only and sits at 0x68030001, right after EOF.
        /// </summary>
        [DispIdAttribute(1745027073)]
        int RecordCount {
            [DispIdAttribute(1745027073)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// IndexerName keeps the COM name Fields while C# reads it as rs[index]. Index is a
        /// VARIANT, so a column name or a number can be passed.
        /// </summary>
        [DispIdAttribute(0)]
        [IndexerNameAttribute("Fields")]
        PRField this[[InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Index] {
            // The indexer is get-only, so values are written through the returned PRField, which
            // is marshalled as an interface pointer.
            [DispIdAttribute(0)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
