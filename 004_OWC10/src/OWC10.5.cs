/*
 * Declares the managed face of a COM pivot-table control, its totals collection and the enums
 * their members exchange, so .NET code can drive the component through COM interop. No member has
 * a managed body: every call on PivotTableClass, PivotTotals or PivotTotal goes through a
 * runtime-supplied stub to the native object, which keeps all state. A typical path starts at
 * PivotTableClass and reaches PivotView and PivotData objects through ActiveView and ActiveData. A
 * PivotTotals collection yields PivotTotal items through its indexer or its enumerator, and each
 * PivotTotal links back to its PivotField and PivotView. The enums carry the integer codes that
 * those properties read and write, so their numeric values must stay as declared.
 */
namespace OWC10
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using ADODB;
    using msdatasrc;
    using MSComctlLib;

    /// <summary>
    /// ComImport means new PivotTableClass() asks COM to create the object whose class id is this
    /// Guid; no managed constructor or field runs. With ClassInterfaceType.None no class interface
    /// is generated, so callers reach the object through the listed interfaces. The
    /// ComSourceInterfaces string lists event interfaces separated by nul characters and ends with
    /// a double nul. Here it names IPivotControlEvents as the outgoing source, which
    /// IPivotControlEvents_Event turns into .NET events. FCanCreate marks the class as creatable
    /// and FControl marks it as a control.
    /// </summary>
    [ComImport]
    [ComSourceInterfaces("OWC10.IPivotControlEvents\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("0002E552-0000-0000-C000-000000000046")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    public class PivotTableClass : IPivotControl, PivotTable, IPivotControlEvents_Event
    {
        /// <summary>
        /// The InternalCall/Runtime pairing on every extern member tells the runtime to supply the
        /// body, which forwards the call to the COM object. If Filename is omitted, the compiler
        /// puts the declared defaults into the calling code, so editing a default here changes only
        /// callers that are recompiled. DispIds are scoped to each interface, so this one equalling
        /// PivotTotal.SolveOrder's 0x60020016 is not a clash.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020016)]
        public virtual extern void Export([In, MarshalAs(UnmanagedType.BStr)] string Filename = "", [In] PivotExportActionEnum Action = PivotExportActionEnum.plExportActionOpenInExcel);
        /// <summary>
        /// SpecialName marks this as an accessor-style method for the data source. Its DispId
        /// 0x1795 is 6037 in decimal, the same id as the set-only DataSource property. Late-bound
        /// calls through either one therefore reach the same dispatch member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x1795)]
        public virtual extern void let_DataSource([In, MarshalAs(UnmanagedType.Interface)] DataSource DataSource);
        /// <summary>
        /// Takes no arguments and returns nothing, so any outcome arrives through the component's
        /// own state or events, not through a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002002a)]
        public virtual extern void Refresh();
        /// <summary>
        /// With every argument omitted, the call passes "pivot.gif", filter "gif" and 0x400 by
        /// 0x400, which is 1024 by 1024. Passing only Width = 800 keeps Height at 1024, so each
        /// dimension must be given to change it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020033)]
        public virtual extern void ExportPicture([In, MarshalAs(UnmanagedType.BStr)] string Filename = "pivot.gif", [In, MarshalAs(UnmanagedType.BStr)] string FilterName = "gif", [In] int Width = 0x400, [In] int Height = 0x400);
        /// <summary>
        /// TypeLibFunc(64) is the FHidden flag, so browsers built from the type library hide this
        /// method. It can still be called.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(64), DispId(0x6002003c)]
        public virtual extern void LocateDataSource();
        /// <summary>
        /// The parameter is Optional with IDispatchConstant, so callers may leave it out and the
        /// compiler supplies the dispatch-typed default that this attribute describes. When
        /// supplied, it is marshaled as an IDispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002003f)]
        public virtual extern void Copy([In, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] object Selection);
        /// <summary>
        /// Hidden by FHidden like LocateDataSource. Source and Target go across as typed interface
        /// pointers, while DragItem goes as a plain IDispatch. dwLegalEffect is a raw int passed
        /// through unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(64), DispId(0x60020049)]
        public virtual extern void DoDragDrop([In, MarshalAs(UnmanagedType.Interface)] DropSource Source, [In, MarshalAs(UnmanagedType.IDispatch)] object DragItem, [In, MarshalAs(UnmanagedType.Interface)] DropTarget Target, [In] int dwLegalEffect);
        /// <summary>
        /// Selection and ActiveObject are required and go across as IDispatch. The three trailing
        /// defaults give no scrolling and true for both Update and Notify, so a two-argument call
        /// takes all three.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002004a)]
        public virtual extern void Select([In, MarshalAs(UnmanagedType.IDispatch)] object Selection, [In, MarshalAs(UnmanagedType.IDispatch)] object ActiveObject, [In] PivotScrollTypeEnum ScrollType = PivotScrollTypeEnum.plScrollTypeNone, [In] bool Update = true, [In] bool Notify = true);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002004e)]
        public virtual extern void ShowHelp([In] int Topic);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002004f)]
        public virtual extern void ShowAbout();
        /// <summary>
        /// Menu is marshaled as a VARIANT (UnmanagedType.Struct), so any automation-compatible
        /// value can be passed. The component alone decides what it accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020051)]
        public virtual extern void ShowContextMenu([In] int x, [In] int y, [In, MarshalAs(UnmanagedType.Struct)] object Menu);
        /// <summary>
        /// InitialValue is Optional without a constant, so leaving it out makes the compiler pass
        /// Type.Missing, which reaches COM as a parameter-not-found VARIANT. ArrowMode and
        /// CaretPosition default to plArrowModeAccept and plCaretPositionAtEnd.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020056)]
        public virtual extern void StartEdit([In, Optional, MarshalAs(UnmanagedType.Struct)] object InitialValue, [In] PivotArrowModeEnum ArrowMode = PivotArrowModeEnum.plArrowModeAccept, [In] PivotCaretPositionEnum CaretPosition = PivotCaretPositionEnum.plCaretPositionAtEnd);
        /// <summary>
        /// Accept defaults to true, so EndEdit() with no argument is the accepting form and
        /// EndEdit(false) must be written out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020057)]
        public virtual extern void EndEdit([In] bool Accept = true);
        /// <summary>
        /// Hidden by FHidden, like DoDragDrop, and takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(64), DispId(0x60020058)]
        public virtual extern void CancelDragDrop();
        /// <summary>
        /// TypeLibFunc(1) is FRestricted, the flag that marks a member as not meant for macro
        /// languages. The method stays callable from C#.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002006c), TypeLibFunc(1)]
        public virtual extern void OkToBindToControlByName();
        /// <summary>
        /// The properties that AxPivotTable forwards, with the DispIds that the wrapper declares.
        /// </summary>
        [DispId(1610743808)]
        public virtual extern OWC10.PivotView ActiveView { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// Selection has both a getter and a setter typed object. Callers cast the returned value
        /// to the COM type they expect.
        /// </summary>
        [DispId(6031)]
        public virtual extern object Selection { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6000)]
        public virtual extern string DataMember { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// DispId 6048 on this class's members uses decimal, while ids such as 1610743808 above are
        /// hexadecimal 0x60020000. Both forms are just the integer the dispatch call carries.
        /// </summary>
        [DispId(6048)]
        public virtual extern OWC10.PivotData ActiveData { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743814)]
        public virtual extern string Version { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743815)]
        public virtual extern bool HasDetails { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(6008)]
        public virtual extern bool DisplayToolbar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6009)]
        public virtual extern bool AllowGrouping { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6010)]
        public virtual extern bool AllowFiltering { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6011)]
        public virtual extern bool AllowDetails { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6012)]
        public virtual extern bool AllowPropertyToolbox { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6027)]
        public virtual extern bool AllowCustomOrdering { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6013)]
        public virtual extern bool AutoFit { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// Set-only: a getter here would not compile. Reading the data source back goes through
        /// DataSourceEx or the connection properties instead.
        /// </summary>
        [DispId(6037)]
        public virtual extern msdatasrc.DataSource DataSource { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// BackColor is typed object rather than a color struct, so the value passes as a VARIANT
        /// and its accepted forms are decided by the component.
        /// </summary>
        [DispId(6014)]
        public virtual extern object BackColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6015)]
        public virtual extern bool DisplayExpandIndicator { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6016)]
        public virtual extern bool RightToLeft { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6017)]
        public virtual extern int MaxWidth { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6018)]
        public virtual extern int MaxHeight { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// Width and Height are read-write, but the Left and Top declared further down are
        /// get-only. Position therefore cannot be set through this class.
        /// </summary>
        [DispId(1610743844)]
        public virtual extern int Width { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743846)]
        public virtual extern int Height { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// XMLData is a read-write string. The text round-trips through BSTR marshaling for every
        /// call, so large values are copied on each access.
        /// </summary>
        [DispId(6002)]
        public virtual extern string XMLData { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(4002)]
        public virtual extern bool DisplayPropertyToolbox { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(4001)]
        public virtual extern bool DisplayFieldList { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// Constants is typed object, so reading enum values through it means late-bound access on
        /// the returned value.
        /// </summary>
        [DispId(1610743855)]
        public virtual extern object Constants { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// MajorVersion is an int while MinorVersion, BuildNumber and RevisionNumber are strings.
        /// Compare them as their declared types.
        /// </summary>
        [DispId(1610743856)]
        public virtual extern int MajorVersion { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743857)]
        public virtual extern string MinorVersion { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743858)]
        public virtual extern string BuildNumber { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// Connection, ConnectionString and CommandText are separate read-write members. The three
        /// must be kept consistent by whoever sets them, since no managed code links them.
        /// </summary>
        [DispId(1610743869)]
        public virtual extern ADODB.Connection Connection { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6038)]
        public virtual extern string ConnectionString { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6036)]
        public virtual extern string CommandText { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743864)]
        public virtual extern OWC10.ProviderType ProviderType { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743865)]
        public virtual extern object Parent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// Uses PivotTableMemberExpandEnum declared below, whose members are 0, 1 and 2.
        /// </summary>
        [DispId(1610743866)]
        public virtual extern OWC10.PivotTableMemberExpandEnum MemberExpand { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743872)]
        public virtual extern string RevisionNumber { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(6025)]
        public virtual extern bool DisplayAlerts { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743875)]
        public virtual extern object DataMemberStrings { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// ClassFactory is read-write and typed as OWC10.PivotClassFactory, an interface passed by
        /// reference to the component.
        /// </summary>
        [DispId(1610743876)]
        public virtual extern OWC10.PivotClassFactory ClassFactory { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743878)]
        public virtual extern int Left { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743879)]
        public virtual extern int Top { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// The window handle comes back as a 32-bit int, and callers convert it themselves if they
        /// need an IntPtr.
        /// </summary>
        [DispId(1610743880)]
        public virtual extern int Hwnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743883)]
        public virtual extern object ActiveObject { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743885)]
        public virtual extern OWC10.OCCommands Commands { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743888)]
        public virtual extern bool UserMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(6040)]
        public virtual extern string DataMemberCaption { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// DataSourceEx is object with a getter, unlike DataSource, which can only be set.
        /// </summary>
        [DispId(1610743892)]
        public virtual extern object DataSourceEx { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// IsDirty can be written as well as read, so callers may clear or set the flag themselves.
        /// </summary>
        [DispId(6047)]
        public virtual extern bool IsDirty { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(6041)]
        public virtual extern string CubeProvider { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743901)]
        public virtual extern string SelectionType { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(6042)]
        public virtual extern bool DisplayScreenTips { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743904)]
        public virtual extern bool ViewOnlyMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(6050)]
        public virtual extern bool DisplayDesignTimeUI { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743907)]
        public virtual extern MSComctlLib.Toolbar Toolbar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743908)]
        public virtual extern OWC10.PivotEditModeEnum EditMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// HTMLData is get-only, unlike XMLData, which also has a setter.
        /// </summary>
        [DispId(1610743909)]
        public virtual extern string HTMLData { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(1610743910)]
        public virtual extern string DataSourceName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743912)]
        public virtual extern bool DisplayBranding { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(1610743914)]
        public virtual extern bool DisplayOfficeLogo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
    }

    /// <summary>
    /// Members take 0, 1 and 2 in order, since none is given an explicit value.
    /// </summary>
    public enum PivotTableExpandEnum
    {
        plExpandAutomatic,
        plExpandAlways,
        plExpandNever
    }

    /// <summary>
    /// TypeLibType(16) is the FHidden flag, so type-library browsers hide this enum. Its members
    /// are still 0, 1 and 2.
    /// </summary>
    [TypeLibType(16)]
    public enum PivotTableMemberExpandEnum
    {
        plMemberExpandAutomatic,
        plMemberExpandAlways,
        plMemberExpandNever
    }

    /// <summary>
    /// Values run 0 to 3 in declaration order. Reordering members would change the integers
    /// exchanged with the component.
    /// </summary>
    public enum PivotTableReasonEnum
    {
        plPivotTableReasonTotalAdded,
        plPivotTableReasonTotalDeleted,
        plPivotTableReasonFieldSetAdded,
        plPivotTableReasonFieldAdded
    }

    /// <summary>
    /// TypeLibType 0x10c0 combines FDispatchable (0x1000), FNonExtensible (0x80) and FDual (0x40).
    /// Calls can thus go through the vtable or through IDispatch. As a ComImport interface, its
    /// members must stay in the declared order, because early-bound calls use vtable slots by
    /// position.
    /// </summary>
    [Guid("F5B39B2F-1480-11D3-8549-00C04FAC67D7"), TypeLibType(0x10c0), ComImport]
    public interface PivotTotal
    {
        /// <summary>
        /// Each accessor repeats the property's DispId. Field is get-only and returns the
        /// PivotField this total is built on.
        /// </summary>
        [DispId(0x60020000)]
        PivotField Field { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Getter and setter share DispId 0x60020001. Values travel as PivotTotalFunctionEnum
        /// integers, so 1 means plFunctionSum and 0x7f means plFunctionCalculated.
        /// </summary>
        [DispId(0x60020001)]
        PivotTotalFunctionEnum Function { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)] set; }
        [DispId(0x178c)]
        string Caption { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x178c)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x178c)] set; }
        [DispId(0x60020005)]
        int Width { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020005)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020005)] set; }
        [DispId(0x1787)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1787)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1787)] set; }
        [DispId(0x60020009)]
        string NumberFormat { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020009)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020009)] set; }
        [DispId(0x6002000b)]
        PivotHAlignmentEnum HAlignment { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000b)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000b)] set; }
        [DispId(0x6002000d)]
        PivotHAlignmentEnum CaptionHAlignment { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000d)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000d)] set; }
        /// <summary>
        /// Read-only: whether a total is intrinsic, user-defined or calculated is fixed by the
        /// component, not set here.
        /// </summary>
        [DispId(0x6002000f)]
        PivotTotalTypeEnum Type { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000f)] get; }
        [DispId(0x60020010)]
        bool AutoFit { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020010)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020010)] set; }
        /// <summary>
        /// UniqueName is read-only while Name and Caption are read-write, so renaming a total does
        /// not go through this member.
        /// </summary>
        [DispId(0x1786)]
        string UniqueName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1786)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x60020013)]
        PivotView View { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020013)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Expression is a read-write BSTR. Which total types accept it is decided by the
        /// component.
        /// </summary>
        [DispId(0x60020014)]
        string Expression { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020014)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020014)] set; }
        /// <summary>
        /// SolveOrder is a plain read-write int, passed through unchanged.
        /// </summary>
        [DispId(0x60020016)]
        int SolveOrder { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020016)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020016)] set; }
        [DispId(0x60020018)]
        PivotShowAsEnum ShowAs { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020018)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020018)] set; }
        [DispId(0x6002001a)]
        bool DisplayInFieldList { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002001a)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002001a)] set; }
    }

    /// <summary>
    /// Members without explicit values continue from the previous one: plFunctionUnknown is 0 and
    /// plFunctionVar is 7. No member has the value 8 or 9, so casting those integers gives unnamed
    /// values.
    /// </summary>
    public enum PivotTotalFunctionEnum
    {
        plFunctionUnknown,
        plFunctionSum,
        plFunctionCount,
        plFunctionMin,
        plFunctionMax,
        plFunctionAverage,
        plFunctionStdDev,
        plFunctionVar,
        /// <summary>
        /// Set explicitly to 10, so the numbering jumps past 8 and 9.
        /// </summary>
        plFunctionStdDevP = 10,
        plFunctionVarP = 11,
        /// <summary>
        /// 0x7f is 127.
        /// </summary>
        plFunctionCalculated = 0x7f
    }

    /// <summary>
    /// Numbering starts at 1, so plTotalTypeUserDefined is 2 and plTotalTypeCalculated is 3.
    /// default(PivotTotalTypeEnum) is 0, which matches no member.
    /// </summary>
    public enum PivotTotalTypeEnum
    {
        plTotalTypeIntrinsic = 1,
        plTotalTypeUserDefined,
        plTotalTypeCalculated
    }

    /// <summary>
    /// Same dual, dispatchable, non-extensible flags as PivotTotal. Deriving from IEnumerable lets
    /// C# foreach walk the collection.
    /// </summary>
    [TypeLibType(0x10c0), Guid("F5B39B2E-1480-11D3-8549-00C04FAC67D7"), ComImport]
    public interface PivotTotals : IEnumerable
    {
        /// <summary>
        /// DispId 0 is the default member, so late-bound callers can index the collection without
        /// naming this member. Index is sent as a VARIANT, and the kinds of key the component
        /// accepts are its own rule.
        /// </summary>
        [DispId(0)]
        PivotTotal this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Count is a get-only int read from the component on each access.
        /// </summary>
        [DispId(0x60020001)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)] get; }
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM, so the COM object returns an IEnumVARIANT. The custom
        /// marshaler wraps it as an IEnumerator, and 'new' hides IEnumerable.GetEnumerator so
        /// foreach binds to this member. TypeLibFunc(1) marks it restricted in the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(-4)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
}
