/*
 * Declares the collection's class interface so .NET code can add, remove, check for and clear
 * items by VARIANT index or key. Methods use DispIds 0x60030002 to 0x60030004, and the one
 * property uses 0x68030000.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Class interface of PRCollection, written from PRCollectionClass's methods. No type library of
    /// it is in the tree, so the GUID is given here.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("A693A2D9-1FB7-4EDF-AC9A-CC7B75E39C85")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public interface _PRCollection {
        
        /// <summary>
        /// Unlike VBA.Collection.Add, this Add takes its arguments by value and returns a VARIANT.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809346)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        object Add([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Item, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Key, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Before, [InAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object After);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        object Remove([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Exist is a property that takes an argument, so it stays a get_ method carrying the
        /// property DispId 0x68030000.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1745027072)]
        bool get_Exist([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Index);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809348)]
        void Clear();
    }
}
