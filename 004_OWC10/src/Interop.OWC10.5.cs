/*
 * Declares managed views of COM interfaces that the runtime binds to existing native objects: an
 * offline-information interface keyed by page URL, a single-value argument holder, the OLE undo
 * manager with its undo units and parent units, and the pivot control's automation interface. No
 * member has a body; each call goes through the runtime callable wrapper to the native object, and
 * since no member opts into PreserveSig, a failing HRESULT comes back as a COMException instead of
 * a return value. The undo types refer to each other: the manager opens, closes and collects
 * units, parent units hold child units, and every unit's Do receives the manager. The pivot
 * interface can be reached through its vtable and through its DispIds, so member order and DispIds
 * both have to stay as declared.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using MSComctlLib;
    using ADODB;
    using msdatasrc;
    
    
    /// <summary>
    /// InterfaceType 1 is InterfaceIsIUnknown, so callers reach this interface only through its
    /// vtable and the declaration order of the four methods fixes their slots. The type-library
    /// flags 528 are FHidden plus FRestricted. The GUID is the identifier passed to QueryInterface
    /// when a managed cast asks the native object for this interface.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(528)))]
    [System.Runtime.InteropServices.GuidAttribute("E2AC0C69-7079-11D3-8D01-0050048383A8")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IOfflineInfo
    {
        
        /// <summary>
        /// Both strings are marshaled as null-terminated UTF-16 pointers that stay valid only for
        /// the call. The function flags 65 (FHidden plus FRestricted) are the same on all four
        /// methods of this interface. The URL is the key that GetServerFilter below takes as its
        /// first argument.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(65)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PutServerFilter(
                            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)]
                            string pwzUrl, 
                            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)]
                            string pwzServerFilter);
        
        /// <summary>
        /// With ref and LPWStr, the marshaler sends the caller's current string in and, after the
        /// call, replaces the caller's variable with the string the native side returns. It frees
        /// the returned native buffer with CoTaskMemFree, so the native side must allocate that
        /// buffer with the COM task allocator.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(65)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetServerFilter(
                            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)]
                            string pwzUrl, 
                            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)]
                            ref string pwzServerFilter);
        
        /// <summary>
        /// The result comes back as a plain 32-bit integer, not a bool, so the caller does any
        /// conversion. Because it is ref and not out, C# makes the caller assign the variable
        /// before the call, and that value is sent to the native side too.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(65)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetIsPageSubscribed(
                                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)]
                                string pwzUrl, 
                                ref int pfSubscribed);
        
        /// <summary>
        /// Unlike the LPWStr strings above, the path travels as a BSTR, which the marshaler copies
        /// into a managed string and then frees with SysFreeString.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(65)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetOfflineXMLFileLocation(
                                      [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                                      ref string pbstrPath);
    }
    
    /// <summary>
    /// The flags 208 are FHidden, FDual and FNonExtensible, yet InterfaceType 1 makes the runtime
    /// bind this interface as IUnknown-based. Managed calls therefore use vtable slots, not
    /// DispIds.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(208)))]
    [System.Runtime.InteropServices.GuidAttribute("FB8D568A-AE5F-4136-8223-6E24ABE10A28")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IOleCommandTargetArgument
    {
        
        /// <summary>
        /// UnmanagedType.Struct on an object means a VARIANT, so any COM-compatible value passes
        /// through: a string travels as a BSTR, boxed numbers keep their variant type, and null
        /// becomes VT_EMPTY. The getter and the setter share one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678272)]
        object Value
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.InteropServices.DispIdAttribute(1610678272)]
            get;
            // The In attribute makes the value travel only toward the native side; nothing in it
            // is copied back.
            [System.Runtime.InteropServices.DispIdAttribute(1610678272)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
    }
    
    /// <summary>
    /// For a ComImport interface, C# interface inheritance adds no vtable slots, so the four
    /// IOleUndoUnit methods are declared again first, in the same order as in the base interface.
    /// Removing or reordering them would shift Open, Close, Add, FindUnit and GetParentState onto
    /// the wrong native slots, and calls would silently reach other methods. InterfaceType 1 makes
    /// this an IUnknown-based vtable interface.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A1FAF330-EF97-11CE-9BC9-00AA00608E01")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IOleParentUndoUnit : IOleUndoUnit
    {
        /// <summary>
        /// Receives the undo manager declared below, so a unit can work with the manager that holds
        /// it; a managed manager object passed here is exposed to native code through a COM
        /// callable wrapper.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Do(
               [System.Runtime.InteropServices.InAttribute()]
               [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
               IOleUndoManager pUndoManager);
        
        /// <summary>
        /// The description arrives as a BSTR; the marshaler copies it into a managed string and
        /// frees the native copy.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetDescription(
                           [System.Runtime.InteropServices.OutAttribute()]
                           [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                           out string pbstr);
        
        /// <summary>
        /// Both results are out values: the Guid is copied back by value and the int comes back as
        /// a plain 32-bit integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetUnitType(
                        out System.Guid pClsid, 
                        out int plID);
        
        /// <summary>
        /// Takes no arguments; like the other void methods, its only result is the HRESULT, which
        /// throws on failure.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void OnNextAdd();
        
        /// <summary>
        /// Takes another parent unit, so parent units can nest inside one another; the argument is
        /// marshaled as an interface pointer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Open(
                 [System.Runtime.InteropServices.InAttribute()]
                 [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                 IOleParentUndoUnit pPUU);
        
        /// <summary>
        /// The commit flag is a raw 32-bit integer, not a bool, so the caller passes the numeric
        /// value the native side expects.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Close(
                  [System.Runtime.InteropServices.InAttribute()]
                  [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                  IOleParentUndoUnit pPUU, 
                  [System.Runtime.InteropServices.InAttribute()]
                  int fCommit);
        
        /// <summary>
        /// Adds a child unit; any managed implementation of IOleUndoUnit is passed to native code
        /// through a COM callable wrapper.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Add(
                [System.Runtime.InteropServices.InAttribute()]
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                IOleUndoUnit pUU);
        
        /// <summary>
        /// Returns nothing managed. Any success code, not only zero, returns normally, so the
        /// caller learns only whether the call threw.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FindUnit(
                     [System.Runtime.InteropServices.InAttribute()]
                     [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                     IOleUndoUnit pUU);
        
        /// <summary>
        /// The state comes back as an unsigned 32-bit value through the out parameter.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetParentState(out uint pdwState);
    }
    
    /// <summary>
    /// The undo manager is also IUnknown-based (InterfaceType 1), so its fourteen methods keep
    /// their vtable slots only as long as their declaration order stays as shown.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D001F200-EF97-11CE-9BC9-00AA00608E01")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IOleUndoManager
    {
        /// <summary>
        /// Open here and Close below take the same parent-unit type, which is how the manager and
        /// parent units share one protocol.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Open(
                 [System.Runtime.InteropServices.InAttribute()]
                 [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                 IOleParentUndoUnit pPUU);
        
        /// <summary>
        /// As in IOleParentUndoUnit, the commit flag is a plain 32-bit integer rather than a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Close(
                  [System.Runtime.InteropServices.InAttribute()]
                  [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                  IOleParentUndoUnit pPUU, 
                  [System.Runtime.InteropServices.InAttribute()]
                  int fCommit);
        
        /// <summary>
        /// The unit is passed as an interface pointer; a managed unit goes out through a COM
        /// callable wrapper.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Add(
                [System.Runtime.InteropServices.InAttribute()]
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                IOleUndoUnit pUU);
        
        /// <summary>
        /// Reports the state of the open parent as an unsigned 32-bit value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetOpenParentState(out uint pdwState);
        
        /// <summary>
        /// DiscardFrom, UndoTo and RedoTo each take a unit as their only argument, passed in as an
        /// interface pointer, and each signals failure only by throwing.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DiscardFrom(
                        [System.Runtime.InteropServices.InAttribute()]
                        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                        IOleUndoUnit pUU);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void UndoTo(
                   [System.Runtime.InteropServices.InAttribute()]
                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                   IOleUndoUnit pUU);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void RedoTo(
                   [System.Runtime.InteropServices.InAttribute()]
                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                   IOleUndoUnit pUU);
        
        /// <summary>
        /// The returned enumerator pointer is wrapped in a runtime callable wrapper, so the caller
        /// holds a managed reference to the native enumerator.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EnumUndoable(
                         [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                         out IEnumOleUndoUnits ppEnum);
        
        /// <summary>
        /// Mirrors EnumUndoable for the other list and returns an enumerator the same way.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EnumRedoable(
                         [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                         out IEnumOleUndoUnits ppEnum);
        
        /// <summary>
        /// The description arrives as a BSTR that the marshaler converts and frees;
        /// GetLastRedoDescription below works the same way.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetLastUndoDescription(
                                   [System.Runtime.InteropServices.OutAttribute()]
                                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                                   out string pbstr);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetLastRedoDescription(
                                   [System.Runtime.InteropServices.OutAttribute()]
                                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                                   out string pbstr);
        
        /// <summary>
        /// The enable flag is passed as a raw 32-bit integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Enable(
                   [System.Runtime.InteropServices.InAttribute()]
                   int fEnable);
    }
    
    /// <summary>
    /// The base undo-unit interface, IUnknown-based. Its four methods must stay in the same order
    /// as the copies at the top of IOleParentUndoUnit, because both describe the same leading
    /// vtable slots.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("894AD3B0-EF97-11CE-9BC9-00AA00608E01")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IOleUndoUnit
    {
        /// <summary>
        /// Receives the manager so that a unit can act with the manager that holds it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Do(
               [System.Runtime.InteropServices.InAttribute()]
               [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
               IOleUndoManager pUndoManager);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetDescription(
                           [System.Runtime.InteropServices.OutAttribute()]
                           [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                           out string pbstr);
        
        /// <summary>
        /// Same out pair as in IOleParentUndoUnit: a Guid and a 32-bit integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GetUnitType(
                        out System.Guid pClsid, 
                        out int plID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void OnNextAdd();
    }
    
    /// <summary>
    /// With no InterfaceType attribute, the runtime treats this interface as dual, so calls can go
    /// through the vtable or through IDispatch by DispId. The flags 4288 are FDispatchable, FDual
    /// and FNonExtensible.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39B08-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.ComImport()]
    public interface IPivotControl
    {
        
        /// <summary>
        /// C# copies default parameter values into each call site at compile time, so Export()
        /// sends the empty filename and plExportActionOpenInExcel; changing a default here affects
        /// only callers that are compiled again.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Export(
                   [System.Runtime.InteropServices.InAttribute()]
                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                   string Filename = "", 
                   [System.Runtime.InteropServices.InAttribute()]
                   PivotExportActionEnum Action = PivotExportActionEnum.plExportActionOpenInExcel);
        
        /// <summary>
        /// SpecialName marks this as an accessor-style member; it shares DispId 6037 with the
        /// set-only DataSource property below, which gives two managed routes to the same dispatch
        /// member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6037)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void let_DataSource(
                           [System.Runtime.InteropServices.InAttribute()]
                           [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                           msdatasrc.DataSource DataSource);
        
        /// <summary>
        /// Refresh takes no arguments and reports only through its HRESULT.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
        void Refresh();
        
        /// <summary>
        /// Omitted arguments are filled in at compile time: ExportPicture() sends the filename
        /// "pivot.gif", the filter "gif", a width of 1024 and a height of 1024, and
        /// ExportPicture("a.gif") still sends "gif", 1024 and 1024.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743859)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ExportPicture(
                          [System.Runtime.InteropServices.InAttribute()]
                          [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                          string Filename = "pivot.gif", 
                          [System.Runtime.InteropServices.InAttribute()]
                          [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
                          string FilterName = "gif", 
                          [System.Runtime.InteropServices.InAttribute()]
                          int Width = 1024, 
                          [System.Runtime.InteropServices.InAttribute()]
                          int Height = 1024);
        
        /// <summary>
        /// Function flags 64 mark this method as FHidden.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void LocateDataSource();
        
        /// <summary>
        /// Optional lets C# callers leave the selection out, and IDispatchConstant makes the
        /// omitted value a null IDispatch rather than a missing-argument marker, so Copy() passes
        /// an empty IDispatch pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743871)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Copy(
                 [System.Runtime.InteropServices.InAttribute()]
                 [System.Runtime.InteropServices.OptionalAttribute()]
                 [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
                 [System.Runtime.CompilerServices.IDispatchConstantAttribute()]
                 object Selection);
        
        /// <summary>
        /// Hidden (flags 64). The drag item goes out as IDispatch, while the source and target go
        /// out as plain interface pointers, and the allowed effect is a raw 32-bit integer.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743881)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DoDragDrop(
                       [System.Runtime.InteropServices.InAttribute()]
                       [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                       DropSource Source, 
                       [System.Runtime.InteropServices.InAttribute()]
                       [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
                       object DragItem, 
                       [System.Runtime.InteropServices.InAttribute()]
                       [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
                       DropTarget Target, 
                       [System.Runtime.InteropServices.InAttribute()]
                       int dwLegalEffect);
        
        /// <summary>
        /// Both objects are passed as IDispatch pointers. With the defaults, Select(sel, obj) sends
        /// plScrollTypeNone, true and true for ScrollType, Update and Notify.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743882)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Select(
                   [System.Runtime.InteropServices.InAttribute()]
                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
                   object Selection, 
                   [System.Runtime.InteropServices.InAttribute()]
                   [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
                   object ActiveObject, 
                   [System.Runtime.InteropServices.InAttribute()]
                   PivotScrollTypeEnum ScrollType = PivotScrollTypeEnum.plScrollTypeNone, 
                   [System.Runtime.InteropServices.InAttribute()]
                   bool Update = true, 
                   [System.Runtime.InteropServices.InAttribute()]
                   bool Notify = true);
        
        /// <summary>
        /// The topic is a plain 32-bit integer passed through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743886)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ShowHelp([System.Runtime.InteropServices.InAttribute()] int Topic);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743887)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ShowAbout();
        
        /// <summary>
        /// The coordinates are 32-bit integers, and the menu is sent as a VARIANT, so the native
        /// side receives whatever COM-compatible value the caller passes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743889)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ShowContextMenu(
                            [System.Runtime.InteropServices.InAttribute()]
                            int x, 
                            [System.Runtime.InteropServices.InAttribute()]
                            int y, 
                            [System.Runtime.InteropServices.InAttribute()]
                            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                            object Menu);
        
        /// <summary>
        /// InitialValue is an optional VARIANT; when a C# caller leaves it out, the runtime sends
        /// Type.Missing, which reaches the native side as a missing-argument VARIANT. The two enum
        /// arguments default to plArrowModeAccept and plCaretPositionAtEnd.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743894)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void StartEdit(
                      [System.Runtime.InteropServices.InAttribute()]
                      [System.Runtime.InteropServices.OptionalAttribute()]
                      [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
                      object InitialValue, 
                      [System.Runtime.InteropServices.InAttribute()]
                      PivotArrowModeEnum ArrowMode = PivotArrowModeEnum.plArrowModeAccept, 
                      [System.Runtime.InteropServices.InAttribute()]
                      PivotCaretPositionEnum CaretPosition = PivotCaretPositionEnum.plCaretPositionAtEnd);
        
        /// <summary>
        /// EndEdit() is compiled as EndEdit(true).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743895)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EndEdit([System.Runtime.InteropServices.InAttribute()] bool Accept = true);
        
        /// <summary>
        /// Hidden (flags 64), and it takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743896)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CancelDragDrop();
        
        /// <summary>
        /// Function flags 1 mark this method as FRestricted.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743916)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void OkToBindToControlByName();
        
        /// <summary>
        /// The properties that AxPivotTable forwards, each with the DispId that the wrapper declares
        /// for it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.PivotView ActiveView { get; }
        
        /// <summary>
        /// Typed as object, so the caller gets the runtime callable wrapper of whatever the native
        /// control returns and has to cast it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6031)]
        object Selection { get; set; }
        
        /// <summary>
        /// A string property, marshaled as a BSTR in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6000)]
        string DataMember { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6048)]
        OWC10.PivotData ActiveData { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        string Version { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        bool HasDetails { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6008)]
        bool DisplayToolbar { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6009)]
        bool AllowGrouping { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6010)]
        bool AllowFiltering { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6011)]
        bool AllowDetails { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6012)]
        bool AllowPropertyToolbox { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6027)]
        bool AllowCustomOrdering { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6013)]
        bool AutoFit { get; set; }
        
        /// <summary>
        /// Set-only and on DispId 6037, the same DispId as let_DataSource above, so assigning this
        /// property and calling that method reach the same dispatch member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6037)]
        msdatasrc.DataSource DataSource { set; }
        
        /// <summary>
        /// Typed as object, so the color is passed as a VARIANT and its runtime type depends on the
        /// native side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6014)]
        object BackColor { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6015)]
        bool DisplayExpandIndicator { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6016)]
        bool RightToLeft { get; set; }
        
        /// <summary>
        /// MaxWidth and MaxHeight use DispIds that are separate from those of Width and Height
        /// below, so they are different members of the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6017)]
        int MaxWidth { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6018)]
        int MaxHeight { get; set; }
        
        /// <summary>
        /// Width and Height are settable, while Left and Top further down are read-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
        int Width { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
        int Height { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6002)]
        string XMLData { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(4002)]
        bool DisplayPropertyToolbox { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(4001)]
        bool DisplayFieldList { get; set; }
        
        /// <summary>
        /// Returned as a plain object, which the caller has to cast or access late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743855)]
        object Constants { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
        int MajorVersion { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
        string MinorVersion { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
        string BuildNumber { get; }
        
        /// <summary>
        /// Typed with the ADODB library's Connection interface, so assignments pass that interface
        /// pointer to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743869)]
        ADODB.Connection Connection { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6038)]
        string ConnectionString { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6036)]
        string CommandText { get; set; }
        
        /// <summary>
        /// Read-only and typed with this namespace's ProviderType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
        OWC10.ProviderType ProviderType { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743865)]
        object Parent { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
        OWC10.PivotTableMemberExpandEnum MemberExpand { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
        string RevisionNumber { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6025)]
        bool DisplayAlerts { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
        object DataMemberStrings { get; }
        
        /// <summary>
        /// Settable, and typed with this namespace's PivotClassFactory.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743876)]
        OWC10.PivotClassFactory ClassFactory { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743878)]
        int Left { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743879)]
        int Top { get; }
        
        /// <summary>
        /// The window handle is exposed as a 32-bit integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743880)]
        int Hwnd { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743883)]
        object ActiveObject { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
        OWC10.OCCommands Commands { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743888)]
        bool UserMode { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6040)]
        string DataMemberCaption { get; set; }
        
        /// <summary>
        /// Typed as object, unlike the DataSource property, so any COM object or value can be
        /// assigned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743892)]
        object DataSourceEx { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6047)]
        bool IsDirty { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6041)]
        string CubeProvider { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743901)]
        string SelectionType { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6042)]
        bool DisplayScreenTips { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743904)]
        bool ViewOnlyMode { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(6050)]
        bool DisplayDesignTimeUI { get; set; }
        
        /// <summary>
        /// Typed with MSComctlLib's Toolbar, so reading it hands back a wrapper over that library's
        /// toolbar object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743907)]
        MSComctlLib.Toolbar Toolbar { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743908)]
        OWC10.PivotEditModeEnum EditMode { get; }
        
        /// <summary>
        /// Read-only string returned as a BSTR; XMLData above, by contrast, can be both read and
        /// set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743909)]
        string HTMLData { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743910)]
        string DataSourceName { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743912)]
        bool DisplayBranding { get; set; }
        
        /// <summary>
        /// The last member, with the next DispId after DisplayBranding's; like the other properties
        /// it declares no MethodImpl attribute.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743914)]
        bool DisplayOfficeLogo { get; set; }
    }
}
