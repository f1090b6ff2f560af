/*
 * Declares the managed view of a worksheet exposed by a COM component, so C# code can call its
 * methods and read or write its properties through a runtime-callable wrapper; no implementation
 * lives in this assembly. The runtime implements every member: it forwards each call to the native
 * object and converts arguments as the MarshalAs settings say. Object parameters travel as
 * VARIANTs, strings as BSTRs, and returned objects as interface pointers wrapped in the declared
 * types such as Range, Workbook and Spreadsheet. From a sheet, callers reach its workbook, its
 * neighbouring sheets, and ranges for cells, rows and columns.
 */
namespace OWC10 {
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;


  /// <summary>
  /// The GUID identifies the native interface the runtime queries for when a COM object is cast to
  /// Worksheet, so it must match the component's registration exactly. With no InterfaceType
  /// attribute the interface is treated as dual, and managed calls are bound to vtable slots in
  /// declaration order, so members must not be reordered, inserted or removed.
  /// </summary>
  [TypeLibType(4288)]
  [Guid("F5B39A88-1480-11D3-8549-00C04FAC67D7")]
  [ComImport]
  public interface Worksheet {
    /// <summary>
    /// None of these methods uses PreserveSig, so a failure HRESULT from the native side is thrown
    /// as an exception rather than returned.
    /// </summary>
    [DispId(1610743808)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Activate();
    [DispId(1610743809)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Calculate();
    /// <summary>
    /// Before and After are optional VARIANTs; when a C# caller leaves one out, Type.Missing is
    /// passed, and it reaches the native side as a missing argument.
    /// </summary>
    [DispId(1610743810)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Copy([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);
    [DispId(1610743811)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Delete();
    /// <summary>
    /// Takes no arguments and returns nothing; its TypeLibFunc flag is carried over from the type
    /// library and does not change how the call is marshalled.
    /// </summary>
    [DispId(1610743812)]
    [TypeLibFunc(0x40)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void DumpStringTable();
    /// <summary>
    /// -5 is the standard COM dispatch ID reserved for Evaluate, so late-bound callers reach
    /// _Evaluate under that ID, while Evaluate below has an ordinary ID of its own.
    /// </summary>
    [DispId(-5)]
    [TypeLibFunc(0x400)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object _Evaluate([In, MarshalAs(UnmanagedType.Struct)] object Expression);
    /// <summary>
    /// The expression goes in as a VARIANT and the result comes back as one, so the caller receives
    /// a boxed .NET value or a wrapped COM object and must cast it.
    /// </summary>
    [DispId(1610743814)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object Evaluate([In, MarshalAs(UnmanagedType.Struct)] object Expression);
    [DispId(1610743815)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Move([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);
    /// <summary>
    /// Unlike Copy and Move, Paste declares its VARIANT parameters as ref, as do Protect, Select
    /// and Unprotect; C# lets callers omit the ref keyword when calling methods of a ComImport
    /// interface.
    /// </summary>
    [DispId(1610743816)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Paste([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Destination, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Link);
    /// <summary>
    /// All sixteen settings are optional and positional, so a caller who sets only a later one,
    /// such as AllowSorting, should use a named argument; the earlier ones then stay missing
    /// instead of being filled in by position.
    /// </summary>
    [DispId(1610743817)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Protect([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Password, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object DrawingObjects, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Contents, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Scenarios, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object UserInterfaceOnly, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowFormattingCells, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowFormattingColumns, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowFormattingRows, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowInsertingColumns, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowInsertingRows, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowInsertingHyperlinks, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowDeletingColumns, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowDeletingRows, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowSorting, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowFiltering, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object AllowUsingPivotTableReports);
    [DispId(1610743818)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Refresh();
    [DispId(1610743819)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Select([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Replace);
    [DispId(1610743820)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void ShowAllData();
    /// <summary>
    /// Takes the password by reference, in the same way that Protect receives it.
    /// </summary>
    [DispId(1610743821)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Unprotect([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Password);

    /// <summary>
    /// Each getter-only property maps to a single property-get call on the native object; the
    /// returned pointer is wrapped as the declared interface, so no cast is needed.
    /// </summary>
    [DispId(1610743822)]
    Spreadsheet Application { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743822)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743823)]
    AutoFilter AutoFilter { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743823)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// Properties with both accessors use the same DispId for get and set, the way COM property get
    /// and put share one ID; the setter's value is marked as input only.
    /// </summary>
    [DispId(1610743824)]
    bool AutoFilterMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743824)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743824)] [param: In] set; }

    /// <summary>
    /// Cells, Columns, Rows and UsedRange all return Range wrappers, so the same Range members work
    /// on each of them.
    /// </summary>
    [DispId(1610743826)]
    Range Cells { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743826)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743827)]
    Range Columns { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743827)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// String properties cross as BSTRs, so every get and set converts between a .NET string and a
    /// native string.
    /// </summary>
    [DispId(1610743828)]
    string CommandText { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743828)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743828)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    [DispId(1610743830)]
    string ConnectionString { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743830)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743830)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    /// <summary>
    /// ComAliasName records that the type library typed this value as msdatasrc.DataMember; it is
    /// still marshalled as a BSTR and appears to C# as an ordinary string.
    /// </summary>
    [DispId(1610743832)]
    [ComAliasName("msdatasrc.DataMember")]
    string DataMember { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743832)] [return: MarshalAs(UnmanagedType.BStr)] [return: ComAliasName("msdatasrc.DataMember")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743832)] [param: In, MarshalAs(UnmanagedType.BStr)] [param: ComAliasName("msdatasrc.DataMember")] set; }

    [DispId(1610743834)]
    bool EnableAutoFilter { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743834)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743834)] [param: In] set; }

    /// <summary>
    /// FilterMode, Index, ProtectContents and ProtectionMode have only getters, so their values can
    /// be read but not assigned from managed code.
    /// </summary>
    [DispId(1610743836)]
    bool FilterMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743836)] get; }
    [DispId(1610743837)]
    int Index { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743837)] get; }

    [DispId(1610743838)]
    bool IsDataBound { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743838)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743838)] [param: In] set; }
    [DispId(1610743840)]
    string Name { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743840)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743840)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    [DispId(1610743842)]
    Names Names { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743842)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// Next and Previous return the neighbouring sheets as Worksheet wrappers, typed like this
    /// interface itself.
    /// </summary>
    [DispId(1610743843)]
    Worksheet Next { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743843)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743844)]
    Workbook Parent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743844)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743845)]
    Worksheet Previous { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743845)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(1610743846)]
    bool ProtectContents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743846)] get; }

    [DispId(1610743847)]
    Protection Protection { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743847)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743848)]
    bool ProtectionMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743848)] get; }

    /// <summary>
    /// IndexerName makes the indexer visible to other .NET languages as a property named Range,
    /// while C# code indexes the worksheet directly; Cell1 is required, Cell2 is optional, and both
    /// cross as VARIANTs.
    /// </summary>
    [IndexerName("Range")]
    [DispId(1610743849)]
    Range this[[In, MarshalAs(UnmanagedType.Struct)] object Cell1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Cell2] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743849)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(1610743850)]
    Range Rows { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743850)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// StandardHeight can only be read, while StandardWidth has a setter; both are doubles.
    /// </summary>
    [DispId(1610743851)]
    double StandardHeight { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743851)] get; }
    [DispId(1610743852)]
    double StandardWidth { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743852)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743852)] [param: In] set; }

    /// <summary>
    /// The getter returns an XlSheetType enum, marshalled as its underlying integer value.
    /// </summary>
    [DispId(1610743854)]
    XlSheetType Type { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743854)] get; }

    [DispId(1610743855)]
    Range UsedRange { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743855)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// Typed as XlSheetVisibility and settable, unlike the untyped VARIANT Visible on the
    /// Worksheets collection.
    /// </summary>
    [DispId(1610743856)]
    XlSheetVisibility Visible { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743856)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743856)] [param: In] set; }
  }
}
