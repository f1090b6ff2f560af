/*
 * Declares a dual COM interface for working with a data-bound page. Through it, managed code can
 * read the page's group level, its ADODB recordset and its first section. It can also move between
 * records, add, delete, save, undo and requery records, sort and filter them, and ask whether a
 * navigation button is enabled. No member has a managed body: the runtime forwards every call to
 * the COM object behind the reference, either through the vtable or, for late binding, by the
 * DispId on each member.
 */
namespace OWC10
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid ties the interface to that COM interface identifier. Because it is
    /// dual, the runtime maps members to vtable slots in declaration order, so reordering,
    /// inserting or removing members would send early-bound calls to the wrong slot.
    /// </summary>
    [ComImport, Guid("F5B39AB4-1480-11D3-8549-00C04FAC67D7"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface DataPage
    {
        [DispId(0x514)]
        OWC10.GroupLevel GroupLevel
        {
            // The result comes back as an interface pointer that the runtime wraps in a managed
            // object; a null pointer arrives as null.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x514)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(0x515)]
        ADODB.Recordset Recordset
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x515)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// The value travels as a VARIANT in both directions, so it can hold whatever the COM
        /// object accepts. Getter and setter share DispId 0x516, which late-bound callers use as
        /// property-get and property-put.
        /// </summary>
        [DispId(0x516)]
        object Filter
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x516)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x516)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// A bool in a COM interface marshals as VARIANT_BOOL by default, so setting true sends -1
        /// and false sends 0.
        /// </summary>
        [DispId(0x517)]
        bool IsFilterOn
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x517)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x517)]
            [param: In]
            set;
        }
        /// <summary>
        /// The movement and editing methods take no arguments and return nothing, so a failure
        /// HRESULT from the COM object can only surface as an exception such as COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x518)]
        void MoveFirst();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x519)]
        void MoveLast();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x51a)]
        void MoveNext();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x51b)]
        void MovePrevious();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x51c)]
        void NewRecord();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x51d)]
        void DeleteRecord();
        [DispId(0x51e)]
        OWC10.Section FirstSection
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0x51e)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x51f)]
        void Save();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x520)]
        void Undo();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x521)]
        void Requery();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x522)]
        void SortAscending();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x523)]
        void SortDescending();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x524)]
        void ApplyFilter();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x525)]
        void ToggleFilter();
        /// <summary>
        /// FHidden only hides Help from type-library browsers; it remains callable through its
        /// vtable slot and DispId 0x526.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), 
         MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x526)]
        void Help();
        /// <summary>
        /// The enum argument is passed as its integer value, and the VARIANT_BOOL result reads as
        /// true for any nonzero value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x527)]
        bool IsButtonEnabled([In] OWC10.NavButtonEnum Button);
    }
}
