/*
 * Declares the events a spreadsheet control raises, as an IDispatch-only interface that a receiver
 * implements and the control calls back through IDispatch::Invoke. Because calls arrive only by
 * dispatch, each one is routed by its DispId, not by its position, so the DispIds must stay as
 * declared while the member order does not matter. Parameter order within a method does matter,
 * because Invoke passes arguments by position. The OWC10.ByRef arguments of the Before...,
 * StartEdit, EndEdit and most Command... events are the only parameters here that are not marked
 * In. Every other parameter arrives as a plain value or an interface pointer. The delegate types
 * in the other files repeat these parameter lists as .NET delegates.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// InterfaceIsIDispatch tells the runtime to use this interface only through IDispatch, so no
	/// vtable slots beyond IDispatch's own come into play.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.InterfaceType(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
	[global::System.Runtime.InteropServices.GuidAttribute("F5B39A75-1480-11D3-8549-00C04FAC67D7")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
	public interface ISpreadsheetEventSink
	{
		/// <summary>
		/// x and y arrive by value as ints, while Menu and Cancel arrive as OWC10.ByRef interface
		/// pointers, which are neither marked In nor typed as plain values.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1011)] // 0x000003F3
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeforeContextMenu([global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Menu, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);

		/// <summary>
		/// BeforeKeyDown and BeforeKeyUp take the same three parameters, KeyCode, Shift and a ByRef
		/// Cancel, so only their DispIds, 1006 and 1005, decide which handler a call reaches.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1006)] // 0x000003EE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeforeKeyDown([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);

		/// <summary>
		/// Takes a single KeyAscii int in place of KeyCode and Shift, plus the same ByRef Cancel.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1007)] // 0x000003EF
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeforeKeyPress([global::System.Runtime.InteropServices.In] int KeyAscii, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);

		/// <summary>
		/// Mirrors BeforeKeyDown parameter for parameter, so exchanging the two DispIds would route
		/// each event to the other method without any signature error.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1005)] // 0x000003ED
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void BeforeKeyUp([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);

		/// <summary>
		/// Click has no arguments. It sits in the 15xx DispId range with the mouse, selection,
		/// sheet, edit, load and initialize events, while the key and command events use 1000–1011.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1502)] // 0x000005DE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Click();

		/// <summary>
		/// Command is a VARIANT, so it reaches the handler as a boxed object of whatever type the
		/// control sends. Enabled arrives as a ByRef object, not a bool.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1000)] // 0x000003E8
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CommandEnabled([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Enabled);

		/// <summary>
		/// Has the same shape as CommandEnabled, with Checked in place of Enabled and DispId 1001
		/// in place of 1000.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1001)] // 0x000003E9
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CommandChecked([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Checked);

		/// <summary>
		/// Same shape again; Caption arrives as a ByRef object, not a string.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1002)] // 0x000003EA
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CommandTipText([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Caption);

		/// <summary>
		/// Pairs the Command VARIANT with a ByRef Cancel of the same type the key events use.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1003)] // 0x000003EB
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CommandBeforeExecute([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);

		/// <summary>
		/// The only Command event with no ByRef parameter: Succeeded arrives as an In bool, so
		/// everything here flows one way only.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1004)] // 0x000003EC
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CommandExecute([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.In] bool Succeeded);

		/// <summary>
		/// Like Click, DblClick has no parameters; its DispId is 1503.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1503)] // 0x000005DF
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void DblClick();

		/// <summary>
		/// Accept is the only plain value passed in. FinalValue, Cancel and ErrorDescription are
		/// three separate ByRef objects, in the same trailing order StartEdit uses.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1504)] // 0x000005E0
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void EndEdit([global::System.Runtime.InteropServices.In] bool Accept, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef FinalValue, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef ErrorDescription);

		/// <summary>
		/// Takes no arguments. Its DispId, 1523, is the highest in the interface, which affects
		/// only dispatch and not where it is declared.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1523)] // 0x000005F3
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Initialize();

		/// <summary>
		/// KeyDown carries KeyCode and Shift like BeforeKeyDown but no Cancel, so all of its
		/// parameters are plain In values.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1009)] // 0x000003F1
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void KeyDown([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift);

		/// <summary>
		/// Receives only KeyAscii, matching BeforeKeyPress without the Cancel.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1010)] // 0x000003F2
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void KeyPress([global::System.Runtime.InteropServices.In] int KeyAscii);

		/// <summary>
		/// Has the same parameters as KeyDown; the two differ only by DispId, 1008 against 1009.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1008)] // 0x000003F0
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void KeyUp([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift);

		/// <summary>
		/// LoadCompleted takes no arguments; its DispId is 1522.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1522)] // 0x000005F2
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void LoadCompleted();

		/// <summary>
		/// Receives Button, Shift, x and y as four ints, the same list MouseUp gets.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1505)] // 0x000005E1
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MouseDown([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y);

		/// <summary>
		/// Replaces x and y with a Range Target passed as an interface pointer. The handler gets a
		/// runtime-callable wrapper for it, and a null pointer arrives as null.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1506)] // 0x000005E2
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MouseOut([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);

		/// <summary>
		/// Shares MouseOut's parameter list exactly; only DispIds 1507 and 1506 keep them apart.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1507)] // 0x000005E3
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MouseOver([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);

		/// <summary>
		/// Same four ints as MouseDown, told apart from it by DispId 1508 against 1505.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1508)] // 0x000005E4
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MouseUp([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y);

		/// <summary>
		/// Passes a bool Page and an int Count, with neither a position nor a Range.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1509)] // 0x000005E5
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MouseWheel([global::System.Runtime.InteropServices.In] bool Page, [global::System.Runtime.InteropServices.In] int Count);

		/// <summary>
		/// Carries no arguments; SelectionChanging below is the one that receives a Range.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1511)] // 0x000005E7
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SelectionChange();

		/// <summary>
		/// The Range arrives as an interface pointer marked In.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1512)] // 0x000005E8
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SelectionChanging([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Range);

		/// <summary>
		/// Sh arrives as a Worksheet interface pointer; SheetCalculate and SheetDeactivate take
		/// this same single parameter.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1513)] // 0x000005E9
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SheetActivate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh);

		/// <summary>
		/// Same single Worksheet parameter as SheetActivate, with DispId 1516.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1516)] // 0x000005EC
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SheetCalculate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh);

		/// <summary>
		/// Target follows Sh, and because Invoke matches arguments by position, swapping the two
		/// would hand a Range where a Worksheet is expected.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1517)] // 0x000005ED
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SheetChange([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);

		/// <summary>
		/// Same single Worksheet parameter as SheetActivate and SheetCalculate, with DispId 1518.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1518)] // 0x000005EE
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SheetDeactivate([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh);

		/// <summary>
		/// Target here is a Hyperlink rather than the Range that SheetChange passes.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1519)] // 0x000005EF
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SheetFollowHyperlink([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Hyperlink Target);

		/// <summary>
		/// Selection comes as an IDispatch object that the handler must cast, followed by the same
		/// three ByRef objects as EndEdit, in the same order.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1520)] // 0x000005F0
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void StartEdit([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In] object Selection, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef InitialValue, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef ErrorDescription);

		/// <summary>
		/// Receives a single Range Target as an In interface pointer, with DispId 1521.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1521)] // 0x000005F1
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ViewChange([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);
	}
}
