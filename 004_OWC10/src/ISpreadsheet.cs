/*
 * Declares, for COM interop, the interface through which .NET code drives a spreadsheet control:
 * methods for calculation, undo grouping, expression evaluation, export, range arithmetic and
 * display, followed by properties that read or set the control's state. No member has a C# body.
 * The runtime routes every call to the COM object behind the interface, either by vtable slot or
 * through IDispatch with the listed DispId. With no InterfaceType attribute the runtime treats the
 * interface as dual, so declaration order is part of the contract: vtable calls find members by
 * position, and reordering members or inserting new ones between existing ones would send calls to
 * the wrong slot. Values handed back, such as Range or Worksheet, are other types of the same
 * namespace.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// The Guid is the interface ID the runtime asks for with QueryInterface when a COM object is
	/// cast to this type, so changing it makes that cast fail.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.GuidAttribute("F5B39A79-1480-11D3-8549-00C04FAC67D7")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	public interface ISpreadsheet
	{
		/// <summary>
		/// AddIn passes its argument as an IDispatch pointer, so a managed object reaches the
		/// control through its COM-callable wrapper. As with every method here that lacks
		/// PreserveSig, a failure HRESULT from the control surfaces as an exception, usually a
		/// COMException, rather than as a return value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1710)] // 0x000006AE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void AddIn([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In] object AddIn);

		/// <summary>
		/// BeginUndo takes no arguments and returns nothing; what it does lies entirely in the
		/// control.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1711)] // 0x000006AF
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeginUndo();

		/// <summary>
		/// Calculate and CalculateFull below are both parameterless and differ only in DispId, 1712
		/// against 1713, and in what the control does for each.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1712)] // 0x000006B0
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Calculate();

		[global::System.Runtime.InteropServices.DispId(1713)] // 0x000006B1
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CalculateFull();

		/// <summary>
		/// Cancel carries both Optional and DefaultParameterValue(false), which C# treats as an
		/// optional parameter, so EndUndo() with no argument sends false.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1714)] // 0x000006B2
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void EndUndo([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValue(false)] bool Cancel);

		/// <summary>
		/// Has the same signature as Evaluate but a negative DispId, and FNonBrowsable keeps it out
		/// of object-browser listings. Because of that negative DispId, late-bound callers reach it
		/// by that number rather than through the 17xx numbers used by the other methods.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-5)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		object _Evaluate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Expression);

		/// <summary>
		/// UnmanagedType.Struct on an object parameter means a VARIANT, so Expression may be a
		/// string, a number or another automation value. A null Expression goes across as an empty
		/// VARIANT, and the result comes back as a boxed .NET value whose type the control decides.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1715)] // 0x000006B3
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		object Evaluate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Expression);

		/// <summary>
		/// All three parameters have C# default values, so Export() compiles with no arguments. The
		/// defaults are copied into each calling assembly at build time, so editing them here
		/// changes only callers that are rebuilt. Filename goes across as a BSTR.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1716)] // 0x000006B4
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Export([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string Filename = "", [global::System.Runtime.InteropServices.In] global::OWC10.SheetExportActionEnum Action = global::OWC10.SheetExportActionEnum.ssExportActionOpenInExcel, [global::System.Runtime.InteropServices.In] global::OWC10.SheetExportFormat Format = global::OWC10.SheetExportFormat.ssExportAsAppropriate);

		/// <summary>
		/// FHidden keeps LocateDataSource out of type-library listings, but it stays callable like
		/// any other member.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1717)] // 0x000006B5
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void LocateDataSource();

		/// <summary>
		/// Takes a BSTR and returns a raw IUnknown typed as object, so the caller must cast the
		/// result to the interface it needs. That cast performs QueryInterface and throws
		/// InvalidCastException if the object does not support the interface.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-3900)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object msDataSourceObject([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstr);

		/// <summary>
		/// Both ranges go across as interface pointers and the result comes back the same way; a
		/// null pointer from the control arrives as null, so check it before use.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1718)] // 0x000006B6
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range RectIntersect([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range1, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range2);

		/// <summary>
		/// RectUnion has exactly RectIntersect's signature; only the DispId, 1719 against 1718,
		/// decides which operation the control runs.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1719)] // 0x000006B7
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range RectUnion([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range1, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range2);

		/// <summary>
		/// Refresh, Repaint and ShowAbout below are parameterless calls with no result.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1720)] // 0x000006B8
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Refresh();

		[global::System.Runtime.InteropServices.DispId(1721)] // 0x000006B9
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Repaint();

		[global::System.Runtime.InteropServices.DispId(1722)] // 0x000006BA
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ShowAbout();

		/// <summary>
		/// x and y go across as plain 32-bit ints, while Menu is a VARIANT. Any automation value,
		/// including an array sent as a SAFEARRAY, can be passed, and nothing on the .NET side
		/// checks its shape.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1723)] // 0x000006BB
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ShowContextMenu([global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Menu);

		/// <summary>
		/// The topic number is passed by value as a 32-bit int.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1724)] // 0x000006BC
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ShowHelp([global::System.Runtime.InteropServices.In] int Topic);

		/// <summary>
		/// Undo is parameterless; the CanUndo property further down is a separate read-only bool
		/// with its own DispId.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1725)] // 0x000006BD
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Undo();

		[global::System.Runtime.InteropServices.DispId(1726)] // 0x000006BE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void UpdatePropertyToolbox();

		/// <summary>
		/// Shares DispId 1115 with the write-only DataSource property below, so late-bound callers
		/// reach the same member through either. SpecialName flags it as an accessor to tools, but
		/// C# still calls it as an ordinary method by name.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1115)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void let_DataSource([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::msdatasrc.DataSource DataSource);

		/// <summary>
		/// Both cells are VARIANTs. Only Cell2 is marked Optional, so a call with one argument
		/// compiles, and a null Cell1 goes across as an empty VARIANT.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1126)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range get_Range([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Cell1, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional] object Cell2);

		/// <summary>
		/// The properties that AxSpreadsheet forwards, each with the DispId that the wrapper declares
		/// for it.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1101)]
		global::OWC10.Range ActiveCell { get; }

		/// <summary>
		/// ActiveSheet, ActiveWindow and ActiveWorkbook are get-only like ActiveCell, so assigning
		/// to them does not compile.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1102)]
		global::OWC10.Worksheet ActiveSheet { get; }

		[global::System.Runtime.InteropServices.DispId(1103)]
		global::OWC10.Window ActiveWindow { get; }

		[global::System.Runtime.InteropServices.DispId(1104)]
		global::OWC10.Workbook ActiveWorkbook { get; }

		/// <summary>
		/// Bool properties such as this one carry no MarshalAs, so on a COM interface they take the
		/// default VARIANT_BOOL form: true travels as -1, not 1, and false as 0.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1008)]
		bool AllowPropertyToolbox { get; set; }

		/// <summary>
		/// Application returns the OWC10.Spreadsheet type, which is a different type from this
		/// interface.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1105)]
		global::OWC10.Spreadsheet Application { get; }

		[global::System.Runtime.InteropServices.DispId(1009)]
		bool AutoFit { get; set; }

		/// <summary>
		/// Build is an int while BuildNumber below is a string. Each has its own DispId, 1106 and
		/// 1107, and each is read separately.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1106)]
		int Build { get; }

		[global::System.Runtime.InteropServices.DispId(1107)]
		string BuildNumber { get; }

		/// <summary>
		/// The XlCalculation enum is passed to and from the control as its underlying integer
		/// value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1025)]
		global::OWC10.XlCalculation Calculation { get; set; }

		[global::System.Runtime.InteropServices.DispId(1108)]
		int CalculationVersion { get; }

		[global::System.Runtime.InteropServices.DispId(1109)]
		bool CanUndo { get; }

		/// <summary>
		/// DispId 0 makes Caption the object's default member for late-bound callers.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(0)]
		string Caption { get; set; }

		/// <summary>
		/// Cells, Columns and Rows all return the same Range type.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1110)]
		global::OWC10.Range Cells { get; }

		[global::System.Runtime.InteropServices.DispId(1111)]
		global::OWC10.Range Columns { get; }

		[global::System.Runtime.InteropServices.DispId(1112)]
		global::OWC10.OCCommands Commands { get; }

		/// <summary>
		/// Typed as object, so the value comes through as whatever the control returns, and the
		/// caller has to cast it.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1113)]
		object Constants { get; }

		/// <summary>
		/// CSVData, HTMLData and XMLData, and their URL counterparts, are strings marshaled as
		/// BSTRs by default; a null assigned from .NET goes across as a null BSTR.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1002)]
		string CSVData { get; set; }

		[global::System.Runtime.InteropServices.DispId(1003)]
		string CSVURL { get; set; }

		[global::System.Runtime.InteropServices.DispId(1114)]
		string DataMember { get; set; }

		/// <summary>
		/// Has only a setter and shares DispId 1115 with let_DataSource, so it cannot be read back
		/// through this interface. Its type comes from the msdatasrc namespace.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1115)]
		global::msdatasrc.DataSource DataSource { set; }

		[global::System.Runtime.InteropServices.DispId(1001)]
		string DataType { get; set; }

		[global::System.Runtime.InteropServices.DispId(1116)]
		bool DesignMode { get; }

		/// <summary>
		/// Unlike DesignMode above, Dirty can be both read and set.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1117)]
		bool Dirty { get; set; }

		[global::System.Runtime.InteropServices.DispId(1118)]
		bool DisplayBranding { get; set; }

		[global::System.Runtime.InteropServices.DispId(1013)]
		bool DisplayColumnHeadings { get; set; }

		[global::System.Runtime.InteropServices.DispId(1119)]
		bool DisplayDesignTimeUI { get; set; }

		[global::System.Runtime.InteropServices.DispId(1015)]
		bool DisplayGridlines { get; set; }

		[global::System.Runtime.InteropServices.DispId(1017)]
		bool DisplayHorizontalScrollBar { get; set; }

		[global::System.Runtime.InteropServices.DispId(1018)]
		bool DisplayOfficeLogo { get; set; }

		/// <summary>
		/// Its DispId, 4002, stands apart from the 0 and 1001–1137 numbers the other properties
		/// use; late-bound calls still dispatch by that number in the same way.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(4002)]
		bool DisplayPropertyToolbox { get; set; }

		[global::System.Runtime.InteropServices.DispId(1019)]
		bool DisplayRowHeadings { get; set; }

		[global::System.Runtime.InteropServices.DispId(1022)]
		bool DisplayTitleBar { get; set; }

		[global::System.Runtime.InteropServices.DispId(1023)]
		bool DisplayToolbar { get; set; }

		[global::System.Runtime.InteropServices.DispId(1021)]
		bool DisplayVerticalScrollBar { get; set; }

		[global::System.Runtime.InteropServices.DispId(1024)]
		bool DisplayWorkbookTabs { get; set; }

		[global::System.Runtime.InteropServices.DispId(1026)]
		bool EnableEvents { get; set; }

		[global::System.Runtime.InteropServices.DispId(1029)]
		bool EnableUndo { get; set; }

		[global::System.Runtime.InteropServices.DispId(1004)]
		string HTMLData { get; set; }

		[global::System.Runtime.InteropServices.DispId(1005)]
		string HTMLURL { get; set; }

		/// <summary>
		/// InstanceID is the only unsigned property, so a value such as 3,000,000,000 reads as that
		/// number instead of turning negative as it would in an int.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1033)]
		uint InstanceID { get; }

		[global::System.Runtime.InteropServices.DispId(1121)]
		global::OWC10.OWCLanguageSettings LanguageSettings { get; }

		/// <summary>
		/// MaxHeight and MaxWidth are object-typed, so they travel as VARIANTs. Assigning the int
		/// 300 sends a 4-byte integer VARIANT and assigning a string sends a BSTR VARIANT, and the
		/// control decides how to read either one.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1036)]
		object MaxHeight { get; set; }

		[global::System.Runtime.InteropServices.DispId(1038)]
		object MaxWidth { get; set; }

		/// <summary>
		/// MajorVersion is an int while MinorVersion and Version are strings, so the parts cannot
		/// be combined without converting.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1122)]
		int MajorVersion { get; }

		[global::System.Runtime.InteropServices.DispId(1123)]
		string MinorVersion { get; }

		[global::System.Runtime.InteropServices.DispId(1039)]
		bool MoveAfterReturn { get; set; }

		/// <summary>
		/// XlDirection, like XlCalculation, crosses as its underlying integer.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1040)]
		global::OWC10.XlDirection MoveAfterReturnDirection { get; set; }

		[global::System.Runtime.InteropServices.DispId(1124)]
		string Name { get; }

		[global::System.Runtime.InteropServices.DispId(1125)]
		global::OWC10.Names Names { get; }

		[global::System.Runtime.InteropServices.DispId(1127)]
		string RevisionNumber { get; }

		[global::System.Runtime.InteropServices.DispId(1042)]
		bool RightToLeft { get; set; }

		[global::System.Runtime.InteropServices.DispId(1128)]
		global::OWC10.Range Rows { get; }

		[global::System.Runtime.InteropServices.DispId(1044)]
		bool ScreenUpdating { get; set; }

		/// <summary>
		/// Selection returns the same Range type as ActiveCell and is read-only.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1045)]
		global::OWC10.Range Selection { get; }

		[global::System.Runtime.InteropServices.DispId(1129)]
		global::OWC10.Sheets Sheets { get; }

		[global::System.Runtime.InteropServices.DispId(1130)]
		global::OWC10.TitleBar TitleBar { get; }

		/// <summary>
		/// The Toolbar type belongs to the MSComctlLib namespace rather than OWC10, so the interop
		/// assembly for that namespace must also be referenced for this to compile.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1131)]
		global::MSComctlLib.Toolbar Toolbar { get; }

		[global::System.Runtime.InteropServices.DispId(1132)]
		string Value { get; }

		[global::System.Runtime.InteropServices.DispId(1133)]
		string Version { get; }

		/// <summary>
		/// ViewableRange is a settable string, not a Range object.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1048)]
		string ViewableRange { get; set; }

		[global::System.Runtime.InteropServices.DispId(1134)]
		bool ViewOnlyMode { get; }

		[global::System.Runtime.InteropServices.DispId(1135)]
		global::OWC10.Windows Windows { get; }

		[global::System.Runtime.InteropServices.DispId(1136)]
		global::OWC10.Workbooks Workbooks { get; }

		[global::System.Runtime.InteropServices.DispId(1137)]
		global::OWC10.Worksheets Worksheets { get; }

		/// <summary>
		/// XMLData and XMLURL are read and written as strings, like the CSV and HTML pairs above.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1006)]
		string XMLData { get; set; }

		[global::System.Runtime.InteropServices.DispId(1007)]
		string XMLURL { get; set; }

		/// <summary>
		/// A property-get with an index, as get_Range is. The wrapper declares no DispId for it.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		object get_International(object Index);
	}
}
