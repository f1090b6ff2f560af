/*
 * Declares the COM-imported spreadsheet control class. Creating it with new makes the runtime
 * create the native object registered under the class GUID, and every extern member below forwards
 * to that object, so none has a managed body. The methods run commands such as calculation, undo,
 * export and range arithmetic. The properties read or set the control's display options and data
 * bindings, and reach its object model from ActiveSheet down to Worksheets. Many members return
 * further OWC10 interfaces such as Range, Sheets and Workbook, which lead to the rest of the
 * model. ISpreadsheetEventSink is named as the event source interface.
 */
namespace OWC10 {
    
    
    /// <summary>
    /// A ComImport class may only declare extern members, so a managed body added to any member
    /// below fails to compile. The runtime's COM interop supplies each extern member in place of
    /// managed code.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0002E551-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(34)))]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute(typeof(ISpreadsheetEventSink))]
    public class SpreadsheetClass : ISpreadsheet, Spreadsheet, ISpreadsheetEventSink_Event {
        
        /// <summary>
        /// Every member reaches the native control through COM, so a failing call surfaces as a
        /// .NET exception, typically COMException, rather than as a return code. AddIn takes the
        /// add-in as a bare IDispatch, so any COM-visible object compiles here, and any checking
        /// happens in the native control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1710)]
        public virtual extern void AddIn([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object AddIn);
        
        /// <summary>
        /// BeginUndo and EndUndo are independent COM calls with no managed state linking them, and
        /// nothing here stops a caller from calling one without the other. Code that starts with
        /// BeginUndo should reach EndUndo in a finally block, so it still runs when the work
        /// between them throws.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1711)]
        public virtual extern void BeginUndo();
        
        /// <summary>
        /// Calculate and CalculateFull are separate native members, DispIds 1712 and 1713, and
        /// neither takes arguments. The control decides what each one recomputes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1712)]
        public virtual extern void Calculate();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1713)]
        public virtual extern void CalculateFull();
        
        /// <summary>
        /// Cancel defaults to false, so EndUndo() with no argument passes false. Pass true
        /// explicitly for the other outcome.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1714)]
        public virtual extern void EndUndo([System.Runtime.InteropServices.In()] bool Cancel = false);
        
        /// <summary>
        /// DispId -5 is the standard COM evaluate dispatch id, which late-bound hosts call for
        /// expressions without naming a member. Its parameter and return shapes match Evaluate at
        /// 1715, so C# code can call either one, and both return a boxed VARIANT that needs a cast
        /// or a type check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-5)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object _Evaluate([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Expression);
        
        /// <summary>
        /// Expression is marshalled as a VARIANT, so a string or any other boxed value is handed to
        /// the native object as is. The result is whatever type the control puts in the returned
        /// VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1715)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object Evaluate([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Expression);
        
        /// <summary>
        /// Filename, Action and Format all have defaults, Action and Format being
        /// ssExportActionOpenInExcel and ssExportAsAppropriate. A call that omits them still passes
        /// concrete enum values rather than omitted arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1716)]
        public virtual extern void Export([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename = "", [System.Runtime.InteropServices.In()] OWC10.SheetExportActionEnum Action = OWC10.SheetExportActionEnum.ssExportActionOpenInExcel, [System.Runtime.InteropServices.In()] OWC10.SheetExportFormat Format = OWC10.SheetExportFormat.ssExportAsAppropriate);
        
        /// <summary>
        /// Takes and returns nothing, so its only observable effects are the control's later state
        /// and any exception raised by the COM call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1717)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        public virtual extern void LocateDataSource();
        
        /// <summary>
        /// Returns a raw IUnknown typed as object, so callers must cast it to the interface they
        /// expect. A cast to an interface the native object does not support fails at run time with
        /// InvalidCastException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(-3900)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
        public virtual extern object msDataSourceObject([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstr);
        
        /// <summary>
        /// RectIntersect and RectUnion each take two Range interface pointers, marked In, and
        /// return a Range. The ranges passed in are not replaced by the call, and the signature
        /// does not promise a non-null result, so check it before use.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1718)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern OWC10.Range RectIntersect([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.Range Range1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.Range Range2);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1719)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern OWC10.Range RectUnion([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.Range Range1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.Range Range2);
        
        /// <summary>
        /// Refresh at 1720 and Repaint at 1721 are separate parameterless native members, so
        /// calling one is a different dispatch from calling the other.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1720)]
        public virtual extern void Refresh();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1721)]
        public virtual extern void Repaint();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1722)]
        public virtual extern void ShowAbout();
        
        /// <summary>
        /// x and y are plain ints passed by value, and Menu is a VARIANT whose allowed contents the
        /// native control decides. There is no overload without Menu, so every call must pass a
        /// value, even if only null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1723)]
        public virtual extern void ShowContextMenu([System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Menu);
        
        /// <summary>
        /// Topic is a plain int passed straight through, with no range check on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1724)]
        public virtual extern void ShowHelp([System.Runtime.InteropServices.In()] int Topic);
        
        /// <summary>
        /// Undo takes no arguments. The CanUndo property at 1109 is a separate read that a caller
        /// can make first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1725)]
        public virtual extern void Undo();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1726)]
        public virtual extern void UpdatePropertyToolbox();
        
        /// <summary>
        /// let_DataSource has DispId 1115, the same as the write-only DataSource property below, so
        /// both reach the same native member. SpecialName marks it as an accessor-style method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1115)]
        public virtual extern void let_DataSource([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] msdatasrc.DataSource DataSource);
        
        /// <summary>
        /// Range takes arguments, which a C# named property cannot, so it appears as the accessor
        /// method get_Range. Cell1 is required and Cell2 optional, and an omitted Cell2 is passed
        /// as Type.Missing. For example, get_Range("A1", "B2") passes two VARIANT strings, while
        /// get_Range("A1") passes one string and Type.Missing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1126)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern OWC10.Range get_Range([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Cell1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Cell2);
        
        /// <summary>
        /// The properties that AxSpreadsheet forwards, with the DispIds that the wrapper declares.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1101)]
        public virtual extern OWC10.Range ActiveCell { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1102)]
        public virtual extern OWC10.Worksheet ActiveSheet { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1103)]
        public virtual extern OWC10.Window ActiveWindow { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1104)]
        public virtual extern OWC10.Workbook ActiveWorkbook { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// Each accessor of a get-and-set property makes its own COM call. Assigning a value and
        /// reading it back takes two round trips, and the read returns what the control stored.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1008)]
        public virtual extern bool AllowPropertyToolbox { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Returns the Spreadsheet interface, the same interface type that Sheets.Application
        /// returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1105)]
        public virtual extern OWC10.Spreadsheet Application { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1009)]
        public virtual extern bool AutoFit { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Build is an int and BuildNumber a string. They are separate native members at 1106 and
        /// 1107, so neither is computed from the other here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1106)]
        public virtual extern int Build { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1107)]
        public virtual extern string BuildNumber { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// Typed as XlCalculation, but C# lets any integer be cast to an enum, so a value outside
        /// the named members still compiles and reaches the native setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1025)]
        public virtual extern OWC10.XlCalculation Calculation { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1108)]
        public virtual extern int CalculationVersion { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1109)]
        public virtual extern bool CanUndo { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// DispId 0 makes Caption the default member, so late-bound code that reads or assigns the
        /// control object itself, without naming a member, reaches this string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        public virtual extern string Caption { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Cells, Columns and Rows each return a Range at their own DispId (1110, 1111 and 1128),
        /// so each read is a separate native call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1110)]
        public virtual extern OWC10.Range Cells { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1111)]
        public virtual extern OWC10.Range Columns { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1112)]
        public virtual extern OWC10.OCCommands Commands { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// Returned as a plain object with no MarshalAs, so it arrives as whatever the VARIANT
        /// holds and must be cast or used late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1113)]
        public virtual extern object Constants { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// The data and URL properties come in pairs at consecutive DispIds: CSV at 1002 and 1003,
        /// HTML at 1004 and 1005, and XML at 1006 and 1007, with DataType at 1001. Each is a plain
        /// string with a getter and a setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        public virtual extern string CSVData { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1003)]
        public virtual extern string CSVURL { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1114)]
        public virtual extern string DataMember { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Declared with only a setter, so code that reads DataSource fails to compile.
        /// let_DataSource above reaches the same DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1115)]
        public virtual extern msdatasrc.DataSource DataSource { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1001)]
        public virtual extern string DataType { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// DesignMode is read-only, while DisplayDesignTimeUI at 1119 is a separate settable flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1116)]
        public virtual extern bool DesignMode { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1117)]
        public virtual extern bool Dirty { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// The Display flags are independent bool properties with their own DispIds, mostly in the
        /// range 1013 to 1024. The exceptions are DisplayBranding and DisplayDesignTimeUI at 1118
        /// and 1119, and DisplayPropertyToolbox at 4002.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1118)]
        public virtual extern bool DisplayBranding { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1013)]
        public virtual extern bool DisplayColumnHeadings { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1119)]
        public virtual extern bool DisplayDesignTimeUI { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1015)]
        public virtual extern bool DisplayGridlines { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1017)]
        public virtual extern bool DisplayHorizontalScrollBar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1018)]
        public virtual extern bool DisplayOfficeLogo { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(4002)]
        public virtual extern bool DisplayPropertyToolbox { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1019)]
        public virtual extern bool DisplayRowHeadings { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1022)]
        public virtual extern bool DisplayTitleBar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1023)]
        public virtual extern bool DisplayToolbar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1021)]
        public virtual extern bool DisplayVerticalScrollBar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1024)]
        public virtual extern bool DisplayWorkbookTabs { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// EnableEvents and EnableUndo are plain bools. Setting either goes straight to the native
        /// control, with no managed check or cache in between.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1026)]
        public virtual extern bool EnableEvents { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1029)]
        public virtual extern bool EnableUndo { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1004)]
        public virtual extern string HTMLData { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1005)]
        public virtual extern string HTMLURL { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Typed uint, unlike the int Build and MajorVersion, so values above int.MaxValue read
        /// without wrapping.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1033)]
        public virtual extern uint InstanceID { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1121)]
        public virtual extern OWC10.OWCLanguageSettings LanguageSettings { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// MaxHeight and MaxWidth are VARIANTs typed object rather than numbers. The getter may
        /// return a boxed number or another type, so check the runtime type before casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1036)]
        public virtual extern object MaxHeight { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1038)]
        public virtual extern object MaxWidth { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// MajorVersion is an int but MinorVersion is a string, so they cannot be compared as one
        /// number. Read each with its own type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1122)]
        public virtual extern int MajorVersion { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1123)]
        public virtual extern string MinorVersion { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// MoveAfterReturn, a bool at 1039, and MoveAfterReturnDirection, an XlDirection at 1040,
        /// are separate properties set by separate calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1039)]
        public virtual extern bool MoveAfterReturn { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1040)]
        public virtual extern OWC10.XlDirection MoveAfterReturnDirection { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1124)]
        public virtual extern string Name { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1125)]
        public virtual extern OWC10.Names Names { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1127)]
        public virtual extern string RevisionNumber { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1042)]
        public virtual extern bool RightToLeft { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1128)]
        public virtual extern OWC10.Range Rows { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1044)]
        public virtual extern bool ScreenUpdating { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Selection is get-only, so it cannot be assigned from C#.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1045)]
        public virtual extern OWC10.Range Selection { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// Returns the Sheets collection declared in this namespace, whose items come back as bare
        /// IDispatch. Worksheets at 1137 is a separate member with its own type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1129)]
        public virtual extern OWC10.Sheets Sheets { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1130)]
        public virtual extern OWC10.TitleBar TitleBar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// Typed as MSComctlLib.Toolbar, so code that uses it needs that interop assembly
        /// referenced as well.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1131)]
        public virtual extern MSComctlLib.Toolbar Toolbar { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1132)]
        public virtual extern string Value { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1133)]
        public virtual extern string Version { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// A string rather than a Range, so it is read and set as text, and the compiler does not
        /// check its contents.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1048)]
        public virtual extern string ViewableRange { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1134)]
        public virtual extern bool ViewOnlyMode { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1135)]
        public virtual extern OWC10.Windows Windows { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1136)]
        public virtual extern OWC10.Workbooks Workbooks { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1137)]
        public virtual extern OWC10.Worksheets Worksheets { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// XMLData is a string in both directions, so the whole document is marshalled across COM
        /// as a BSTR copy on each get and set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1006)]
        public virtual extern string XMLData { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1007)]
        public virtual extern string XMLURL { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Like get_Range, this is an indexed property exposed as an accessor method. Index is an
        /// object without MarshalAs, so it goes through the default object-to-VARIANT conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        public virtual extern object get_International(object Index);
    }
}
