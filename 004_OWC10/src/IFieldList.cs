/*
 * Declares COM interop bindings for a field list control: a creatable class, plus the dispatch and
 * IUnknown interfaces that it and its objects hand out. No member has managed logic, because every
 * member is extern or InternalCall and is carried out by the COM object behind the runtime
 * callable wrapper. FieldList.CreateHierarchy yields a FieldListHierarchy, whose AddNode, GetNode,
 * Root and Selection return FieldListNode objects. Those nodes link to each other through Parent,
 * Child and sibling properties, and back to their hierarchy. A caller-supplied
 * FieldListHierarchySite is attached with SetHierarchySite; its methods take node and type ids,
 * and several answer through out int parameters. The runtime binds these members by vtable slot
 * and DispId, so the member order and the DispId values in each interface must be kept.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The CoClass FieldList.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(18)))]
    [System.Runtime.InteropServices.GuidAttribute("0002E557-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    public class FieldListControlClass : FieldList, FieldListControl
    {
        /// <summary>
        /// Dispatch method CreateHierarchy
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern FieldListHierarchy CreateHierarchy([In()] bool bVisible);

        /// <summary>
        /// Dispatch method AddBitmap
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern int AddBitmap(
                    int iWidth, 
                    int iHeight, 
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.Interface)] stdole.IPicture pip, 
                    uint crMask);

        /// <summary>
        /// Dispatch method GetNextSelected
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern FieldListNode GetNextSelected([In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListNode pfln);

        /// <summary>
        /// Dispatch method ClearSelection
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern void ClearSelection();

        /// <summary>
        /// Dispatch method SetOverlayImage
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern void SetOverlayImage(int iImage, int iOverlay);
    }

    /// <summary>
    /// Dispatch interface FieldList
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("7BD1809E-0406-11D3-8549-00C04FAC67D7")]
    public interface FieldList
    {

        /// <summary>
        /// Dispatch method CreateHierarchy
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        FieldListHierarchy CreateHierarchy([In()] bool bVisible);

        /// <summary>
        /// Dispatch method AddBitmap
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int AddBitmap(
                    int iWidth, 
                    int iHeight, 
                    [System.Runtime.InteropServices.InAttribute()] [MarshalAsAttribute(UnmanagedType.Interface)] stdole.IPicture pip, 
                    uint crMask);

        /// <summary>
        /// Dispatch method GetNextSelected
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        FieldListNode GetNextSelected([In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListNode pfln);

        /// <summary>
        /// Dispatch method ClearSelection
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        void ClearSelection();

        /// <summary>
        /// Dispatch method SetOverlayImage
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        void SetOverlayImage(int iImage, int iOverlay);
    }

    /// <summary>
    /// Dispatch interface FieldListDragData
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("6EAC3754-49CC-11D3-AE50-00C04F613171")]
    public interface FieldListDragData
    {

        /// <summary>
        /// Dispatch property NodeId
        /// </summary>
        [DispIdAttribute(1)]
        int NodeId
        {
            // NodeId has only a getter, so the runtime binds just the property-get form of DispId
            // 1, and managed code cannot change a drag item's node id.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get;
        }

        /// <summary>
        /// Dispatch property TypeId
        /// </summary>
        [DispIdAttribute(2)]
        int TypeId
        {
            // The accessor carries the same DispId 2 as its property; changing one without the
            // other leaves them pointing at different dispatch members.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            get;
        }

        /// <summary>
        /// Dispatch property Name
        /// </summary>
        [DispIdAttribute(3)]
        string Name
        {
            // With BStr return marshaling, the runtime copies the COM BSTR into a new managed
            // string and frees the native buffer; a null BSTR arrives as null.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Dispatch property Data
        /// </summary>
        [DispIdAttribute(4)]
        string Data
        {
            // Data has only a getter on this interface, unlike FieldListNode.Data, which can also
            // be set, so drag data is read but never edited through this binding.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Dispatch property FieldListInstanceId
        /// </summary>
        [DispIdAttribute(5)]
        string FieldListInstanceId
        {
            // The instance id is typed as a string, not an int like NodeId and TypeId, so code
            // that matches drag data to a field list works with string values.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Dispatch property Object
        /// </summary>
        [DispIdAttribute(6)]
        object Object
        {
            // Object is marshaled as IUnknown, so the runtime hands back a generic COM wrapper
            // typed as object; callers must cast it to the interface they expect, and the cast
            // throws InvalidCastException if QueryInterface fails.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            [return: MarshalAsAttribute(UnmanagedType.IUnknown)]
            get;
        }

        /// <summary>
        /// Dispatch property OwnerObject
        /// </summary>
        [DispIdAttribute(7)]
        object OwnerObject
        {
            // OwnerObject is marshaled the same way as Object, as a plain IUnknown wrapped in an
            // object, so its real type is not fixed at compile time.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            [return: MarshalAsAttribute(UnmanagedType.IUnknown)]
            get;
        }
    }

    /// <summary>
    /// Dispatch interface FieldListDragDataList
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("2A9DDE7C-D83E-11D3-AE6C-00C04F613171")]
    public interface FieldListDragDataList
    {

        /// <summary>
        /// Dispatch property Count
        /// </summary>
        [DispIdAttribute(1)]
        int Count
        {
            // Count bounds the indexer below. This declaration does not fix whether the first
            // index is 0 or 1, and no range check happens in managed code; any failure HRESULT
            // from the COM object is raised by the runtime as an exception.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get;
        }

        /// <summary>
        /// Dispatch property Item
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        FieldListDragData this[[In()] int Index]
        {
            // The C# indexer maps to dispatch member 2. Index is an in-only int passed through
            // unchanged, and the returned interface pointer comes back wrapped as
            // FieldListDragData.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Dispatch interface FieldListHierarchy
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("7BD180A4-0406-11D3-8549-00C04FAC67D7")]
    public interface FieldListHierarchy
    {

        /// <summary>
        /// Dispatch method SetHierarchySite
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void SetHierarchySite([In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListHierarchySite pflhs);

        /// <summary>
        /// Dispatch method AddNode
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        FieldListNode AddNode(
                    [In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListNode pflnParent, 
                    [In()] bool fInsertFirst, 
                    [In()] int nID, 
                    [In()] [MarshalAsAttribute(UnmanagedType.BStr)] string bstrName, 
                    [In()] [MarshalAsAttribute(UnmanagedType.BStr)] string bstrData, [In()] int nType);

        /// <summary>
        /// Dispatch method GetNode
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        FieldListNode GetNode([In()] int nID);

        /// <summary>
        /// Dispatch method RemoveNode
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void RemoveNode([In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListNode pfln);

        /// <summary>
        /// Dispatch property Root
        /// </summary>
        [DispIdAttribute(5)]
        FieldListNode Root
        {
            // Root has only a getter, so the top node cannot be replaced; new nodes are attached
            // with AddNode, whose pflnParent takes a FieldListNode such as this one.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property Visible
        /// </summary>
        [DispIdAttribute(6)]
        bool Visible
        {
            // The getter and the setter both carry DispId 6, so they resolve to the property-get
            // and property-put forms of the same dispatch member.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            get;
            // The InAttribute marks the value as in-only: the COM call receives the bool, and
            // nothing is copied back to the caller.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Dispatch method AddType
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        FieldListType AddType([In()] int nType);

        /// <summary>
        /// Dispatch method GetType
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        FieldListType GetType(int nTypeId);

        /// <summary>
        /// Dispatch property Selection
        /// </summary>
        [DispIdAttribute(9)]
        FieldListNode Selection
        {
            // Selection returns a single node. To walk further selected nodes, use
            // GetNextSelected, either at the end of this interface or on FieldList; it takes a
            // node and returns another.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property ConcatenateData
        /// </summary>
        [DispIdAttribute(10)]
        bool ConcatenateData
        {
            // ConcatenateData is a plain setting on the hierarchy with no managed validation, so
            // whatever is stored is read straight from the COM object on each call.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            get;
            // As with Visible, the setter's bool is in-only, and the wrapper adds no check, so
            // setting the same value twice makes two COM calls.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property DataSeparator
        /// </summary>
        [DispIdAttribute(11)]
        string DataSeparator
        {
            // DataSeparator is returned as a BStr, so the caller gets its own managed string;
            // whether an empty separator is allowed is decided by the COM object, not by this
            // binding.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            // The value is marshaled in-only as a BStr: the runtime allocates a native BSTR for
            // the call and frees it afterwards, and a null string is passed as a null BSTR.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Dispatch method GetNextSelected
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        FieldListNode GetNextSelected([In()] [MarshalAsAttribute(UnmanagedType.Interface)] FieldListNode pfln);
    }

    /// <summary>
    /// Interface FieldListHierarchySite
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(272)))]
    [System.Runtime.InteropServices.GuidAttribute("FA99DB40-2043-11D3-854E-00C04FAC67D7")]
    public interface FieldListHierarchySite
    {        
        /// <summary>
        /// Method PreSelect
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PreSelect(
                    int nNodeId, 
                    int nTypeId, 
                    int nOldNodeId, 
                    int nOldTypeId, 
                    out int pfPrevent);

        /// <summary>
        /// Method PostSelect
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PostSelect(
                    int nNodeId, 
                    int nTypeId, 
                    int nOldNodeId, 
                    int nOldTypeId);

        /// <summary>
        /// Method PreExpand
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PreExpand(
                    int nNodeId, 
                    int nTypeId, 
                    int fExpand, 
                    out int pfPrevent);

        /// <summary>
        /// Method PostExpand
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PostExpand(int nNodeId, int nTypeId, int fExpand);

        /// <summary>
        /// Method PreDrag
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PreDrag(
                    int nNodeId,
                    int nTypeId,
                    [MarshalAsAttribute(UnmanagedType.IUnknown)] out object ppobject,
                    [MarshalAsAttribute(UnmanagedType.IUnknown)] out object ppPivotView,
                    out int pfPrevent);

        /// <summary>
        /// Method PostDrag
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PostDrag(
                    int nNodeId,
                    int nTypeId,
                    [MarshalAsAttribute(UnmanagedType.Error)] int hRes);

        /// <summary>
        /// Method PopulateChildren
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PopulateChildren(int nNodeId, int nTypeId);

        /// <summary>
        /// Method ContextMenu
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ContextMenu(
                    int nNodeId,
                    int nTypeId,
                    [InAttribute()] uint hMenu,
                    out int pfPrevent);

        /// <summary>
        /// Method DoCommand
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DoCommand(
                    int nNodeId,
                    int nTypeId,
                    uint wid);
        
        /// <summary>
        /// Method DoubleClick
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DoubleClick(int nNodeId, int nTypeId);

        /// <summary>
        /// Method PostDelete
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PostDelete(int nNodeId, int nTypeId);

        /// <summary>
        /// Method PostMSelect
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PostMSelect(int nSelMask);

        /// <summary>
        /// Method Click
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Click(int nNodeId, int nTypeId);

        /// <summary>
        /// Method KeyEvent
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void KeyEvent(
                    int nNodeId,
                    int nTypeId,
                    int nMsg, 
                    int nwParam, 
                    int nlParam, 
                    out int pfStopProcessing);
    }

    /// <summary>
    /// Dispatch interface FieldListNode
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("F7DDE2F0-0895-11D3-8549-00C04FAC67D7")]
    public interface FieldListNode
    {

        /// <summary>
        /// Dispatch property id
        /// </summary>
        [DispIdAttribute(1)]
        int id
        {
            // id is read-only and spelled lowercase, unlike the other members. Its managed name is
            // only part of this binding; the call itself is made through slot order and DispId 1,
            // not the name.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get;
        }

        /// <summary>
        /// Dispatch property Name
        /// </summary>
        [DispIdAttribute(2)]
        string Name
        {
            // Unlike FieldListDragData.Name, a node's Name can be written; this getter returns a
            // fresh managed copy of the BSTR on every read.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            // The setter pairs with the getter under DispId 2 and sends an in-only BSTR; no
            // managed field caches the name, so the next read asks the COM object again.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Dispatch property TypeId
        /// </summary>
        [DispIdAttribute(3)]
        int TypeId
        {
            // In this binding, TypeId cannot change once the node exists: it has no setter, and
            // the only place a type value is supplied is AddNode's nType argument.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            get;
        }

        /// <summary>
        /// Dispatch property Expanded
        /// </summary>
        [DispIdAttribute(4)]
        bool Expanded
        {
            // Expanded is a bool here, while FieldListHierarchySite.PreExpand and PostExpand take
            // an int fExpand, so the same kind of flag appears as an int on the site side.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            get;
            // The setter takes an in-only bool, and the wrapper does not check Populated first, so
            // any ordering between populating children and expanding is left to the COM object and
            // its site.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property Selected
        /// </summary>
        [DispIdAttribute(5)]
        bool Selected
        {
            // Selected reads one node's flag. Walking all selected nodes goes through
            // GetNextSelected, which takes and returns FieldListNode values.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            get;
            // The in-only bool setter shares DispId 5 with the getter; the managed wrapper adds no
            // side effects, so anything that follows from the change comes from the COM object,
            // not from this call.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property Parent
        /// </summary>
        [DispIdAttribute(6)]
        FieldListNode Parent
        {
            // Parent, Child, NextSibling and PrevSibling are all read-only, so in this binding the
            // tree changes only through AddNode, RemoveNode and SortChildren.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property Child
        /// </summary>
        [DispIdAttribute(7)]
        FieldListNode Child
        {
            // Child returns a single node; the other children are reached by following NextSibling
            // from it.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property NextSibling
        /// </summary>
        [DispIdAttribute(8)]
        FieldListNode NextSibling
        {
            // With Interface marshaling, a non-null result arrives as a runtime callable wrapper
            // typed as FieldListNode, and a null interface pointer arrives as null.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property PrevSibling
        /// </summary>
        [DispIdAttribute(9)]
        FieldListNode PrevSibling
        {
            // PrevSibling is the reverse link to NextSibling. It has no setter, so sibling order
            // is affected here only through AddNode's fInsertFirst argument or SortChildren.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property Bold
        /// </summary>
        [DispIdAttribute(10)]
        bool Bold
        {
            // This is the getter for DispId 10. As with every bool member in this file, the
            // runtime's default COM bool marshaling applies, because no MarshalAs is given.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            get;
            // The new value goes one way through the in-only parameter; reading Bold back calls
            // the COM object again rather than returning a cached managed value.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property Image
        /// </summary>
        [DispIdAttribute(11)]
        int Image
        {
            // Image is a plain int with no range check here. FieldList.AddBitmap also returns an
            // int, but nothing in this binding ties the two together, so any valid range is
            // enforced, if at all, by the COM object.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            get;
            // The value is set as an in-only int and passed unchanged, negative values included.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property Populated
        /// </summary>
        [DispIdAttribute(12)]
        bool Populated
        {
            // FieldListHierarchySite.PopulateChildren receives a node id and type id; this flag on
            // the node can be read, and written by the caller, independently of that call.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(12)]
            get;
            // The setter lets managed code mark the flag itself; the binding does not tie this
            // write to any PopulateChildren call, so how the two relate is up to the caller and
            // the COM object.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(12)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch property Data
        /// </summary>
        [DispIdAttribute(13)]
        string Data
        {
            // A node's Data is writable, unlike FieldListDragData.Data; AddNode also takes a
            // bstrData string when the node is created.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(13)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            // The value is an in-only BStr; a null string passes as a null BSTR, because the
            // binding does not turn null into an empty string.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(13)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Dispatch property InfoTip
        /// </summary>
        [DispIdAttribute(14)]
        string InfoTip
        {
            // InfoTip is another BStr property, with both accessors under DispId 14, and it is
            // read and written the same way as Name and Data.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(14)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            // Each write is a separate COM call with a newly allocated BSTR, so setting the tip on
            // many nodes in a loop costs one cross-boundary call per node.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(14)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Dispatch property HasCaret
        /// </summary>
        [DispIdAttribute(15)]
        bool HasCaret
        {
            // HasCaret is independent of Selected in this binding: nothing here sets one when the
            // other changes.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(15)]
            get;
            // The setter returns nothing, so whether the COM object accepted the value shows only
            // by reading HasCaret back, or by an exception raised for a failure HRESULT.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(15)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Dispatch property Hierarchy
        /// </summary>
        [DispIdAttribute(16)]
        FieldListHierarchy Hierarchy
        {
            // Hierarchy leads from a node back to the FieldListHierarchy it reports. Code holding
            // only a node, such as a result of GetNextSelected, can then reach AddNode, GetNode
            // and RemoveNode.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(16)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Dispatch property OverlayImage
        /// </summary>
        [DispIdAttribute(17)]
        int OverlayImage
        {
            // OverlayImage is an int index like Image. FieldList.SetOverlayImage also takes int
            // iImage and iOverlay, and no check here relates those values to this one.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(17)]
            get;
            // The in-only int is passed as given, and the wrapper keeps no state, so the value is
            // held only by the COM object.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(17)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// Dispatch method SortChildren
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        void SortChildren(bool vbByData);
    }
}
