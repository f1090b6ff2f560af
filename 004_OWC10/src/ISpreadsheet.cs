namespace OWC10
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// COM interop view of the spreadsheet control's dual interface. The GUID and every DispId must
	/// match the registered type library, or calls bind to the wrong member or fail.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.GuidAttribute("F5B39A79-1480-11D3-8549-00C04FAC67D7")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	public interface ISpreadsheet
	{
		/// <summary>
		/// Each member is dispatched by its DispId, not by name or position, so renumbering breaks
		/// late-bound callers even if the signature stays the same.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1710)] // 0x000006AE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void AddIn([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In] object AddIn);

		/// <summary>
		/// Opens an undo group. Pair it with EndUndo so that the edits made in between undo as one
		/// step.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1711)] // 0x000006AF
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeginUndo();

		/// <summary>
		/// Recalculation may raise SheetCalculate on the event sink for affected sheets.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1712)] // 0x000006B0
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Calculate();

		[global::System.Runtime.InteropServices.DispId(1713)] // 0x000006B1
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CalculateFull();

		/// <summary>
		/// Cancel defaults to false, which commits the group. Passing true closes the group without
		/// keeping it as an undo step.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1714)] // 0x000006B2
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void EndUndo([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValue(false)] bool Cancel);

		/// <summary>
		/// DispId -5 is the standard DISPID_EVALUATE slot, which lets script hosts use bracket
		/// syntax. It is hidden from browsers and shares its shape with Evaluate.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-5)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		object _Evaluate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Expression);

		/// <summary>
		/// The expression and the result both travel as VARIANTs, so the result type depends on
		/// what the expression yields.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1715)] // 0x000006B3
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		object Evaluate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Expression);

		/// <summary>
		/// All three arguments have defaults. An empty Filename with the open-in-Excel action lets
		/// the control choose where the file goes.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1716)] // 0x000006B4
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Export([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string Filename = "", [global::System.Runtime.InteropServices.In] global::OWC10.SheetExportActionEnum Action = global::OWC10.SheetExportActionEnum.ssExportActionOpenInExcel, [global::System.Runtime.InteropServices.In] global::OWC10.SheetExportFormat Format = global::OWC10.SheetExportFormat.ssExportAsAppropriate);

		[global::System.Runtime.InteropServices.DispId(1717)] // 0x000006B5
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void LocateDataSource();

		/// <summary>
		/// DispId -3900 is the standard data-source-object slot used by data-binding hosts. It is
		/// hidden, and the result comes back as a bare IUnknown.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-3900)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object msDataSourceObject([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstr);

		/// <summary>
		/// RectIntersect and RectUnion take two Range interfaces and return a new Range. Both
		/// arguments must be ranges from this control.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1718)] // 0x000006B6
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range RectIntersect([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range1, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range2);

		[global::System.Runtime.InteropServices.DispId(1719)] // 0x000006B7
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range RectUnion([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range1, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.Range Range2);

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
		/// x and y are passed as plain ints, and Menu is a VARIANT describing the menu to show.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1723)] // 0x000006BB
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ShowContextMenu([global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Menu);

		[global::System.Runtime.InteropServices.DispId(1724)] // 0x000006BC
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ShowHelp([global::System.Runtime.InteropServices.In] int Topic);

		[global::System.Runtime.InteropServices.DispId(1725)] // 0x000006BD
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Undo();

		[global::System.Runtime.InteropServices.DispId(1726)] // 0x000006BE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void UpdatePropertyToolbox();

		/// <summary>
		/// let_ is the COM property-put accessor for DataSource. SpecialName keeps it bound as a
		/// property rather than a plain method.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1115)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void let_DataSource([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::msdatasrc.DataSource DataSource);

		/// <summary>
		/// get_Range is a property-get with an optional second cell. With only Cell1, the range is
		/// that single reference.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1126)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		global::OWC10.Range get_Range([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Cell1, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional] object Cell2);
	}
}
