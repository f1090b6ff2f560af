/*
 * Declares, for each spreadsheet event, an argument class holding the control's values as public
 * fields, plus a delegate taking the sender and that class. Unlike the pivot argument classes,
 * in/out arguments here are held as OWC10.ByRef objects, so no plain object field needs copying
 * back. Worksheet, Range and Hyperlink fields carry the control's objects typed by the OWC10
 * interop interfaces, so a handler can use their members early-bound. The StartEdit and EndEdit
 * classes declare no fields at all. No constructor validates its arguments, so null is stored as
 * passed.
 */
namespace AxOWC10 {
	/// <summary>
	/// The arguments of AxSpreadsheet's events and their handlers. AxSpreadsheetEventMulticaster
	/// fills each one with the values it takes from the control's ISpreadsheetEventSink call;
	/// the ByRef fields are the control's in/out wrappers, whose Value a handler may set.
	/// </summary>
	public class ISpreadsheetEventSink_ViewChangeEvent {
		/// <summary>
		/// Kept as the OWC10 Range passed in. The constructor accepts null.
		/// </summary>
		public OWC10.Range target;
		public ISpreadsheetEventSink_ViewChangeEvent(OWC10.Range target) {
			this.target = target;
		}
	}
	/// <summary>
	/// Same name as the OWC10 delegate but with a different signature, sender plus argument object.
	/// Code that imports both namespaces must qualify the name.
	/// </summary>
	public delegate void ISpreadsheetEventSink_ViewChangeEventHandler(object sender, ISpreadsheetEventSink_ViewChangeEvent e);

	/// <summary>
	/// Has no fields and only the implicit constructor, so a handler receives the sender and an
	/// empty object.
	/// </summary>
	public class ISpreadsheetEventSink_StartEditEvent {
	}
	public delegate void ISpreadsheetEventSink_StartEditEventHandler(object sender, ISpreadsheetEventSink_StartEditEvent e);

	public class ISpreadsheetEventSink_SheetFollowHyperlinkEvent {
		/// <summary>
		/// Typed as the interop Hyperlink, so a handler can read its members early-bound.
		/// </summary>
		public OWC10.Hyperlink target;
		public ISpreadsheetEventSink_SheetFollowHyperlinkEvent(OWC10.Hyperlink target) {
			this.target = target;
		}
	}
	public delegate void ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler(object sender, ISpreadsheetEventSink_SheetFollowHyperlinkEvent e);

	public class ISpreadsheetEventSink_SheetDeactivateEvent {
		/// <summary>
		/// The worksheet passed with the event, stored as given.
		/// </summary>
		public OWC10.Worksheet sh;
		public ISpreadsheetEventSink_SheetDeactivateEvent(OWC10.Worksheet sh) {
			this.sh = sh;
		}
	}
	public delegate void ISpreadsheetEventSink_SheetDeactivateEventHandler(object sender, ISpreadsheetEventSink_SheetDeactivateEvent e);

	public class ISpreadsheetEventSink_SheetChangeEvent {
		/// <summary>
		/// Two values in the control's order: the sheet, then the range on it.
		/// </summary>
		public OWC10.Worksheet sh;
		public OWC10.Range target;
		public ISpreadsheetEventSink_SheetChangeEvent(OWC10.Worksheet sh, OWC10.Range target) {
			this.sh = sh;
			this.target = target;
		}
	}
	public delegate void ISpreadsheetEventSink_SheetChangeEventHandler(object sender, ISpreadsheetEventSink_SheetChangeEvent e);

	public class ISpreadsheetEventSink_SheetCalculateEvent {
		/// <summary>
		/// The worksheet passed with the event. SheetActivate below has the same single field.
		/// </summary>
		public OWC10.Worksheet sh;
		public ISpreadsheetEventSink_SheetCalculateEvent(OWC10.Worksheet sh) {
			this.sh = sh;
		}
	}
	public delegate void ISpreadsheetEventSink_SheetCalculateEventHandler(object sender, ISpreadsheetEventSink_SheetCalculateEvent e);

	public class ISpreadsheetEventSink_SheetActivateEvent {
		public OWC10.Worksheet sh;
		public ISpreadsheetEventSink_SheetActivateEvent(OWC10.Worksheet sh) {
			this.sh = sh;
		}
	}
	public delegate void ISpreadsheetEventSink_SheetActivateEventHandler(object sender, ISpreadsheetEventSink_SheetActivateEvent e);

	public class ISpreadsheetEventSink_SelectionChangingEvent {
		/// <summary>
		/// The range passed with the event, as an early-bound Range.
		/// </summary>
		public OWC10.Range target;
		public ISpreadsheetEventSink_SelectionChangingEvent(OWC10.Range target) {
			this.target = target;
		}
	}
	public delegate void ISpreadsheetEventSink_SelectionChangingEventHandler(object sender, ISpreadsheetEventSink_SelectionChangingEvent e);

	public class ISpreadsheetEventSink_MouseWheelEvent {
		/// <summary>
		/// Same names and types as the pivot MouseWheel arguments, but no shared base class links
		/// the two.
		/// </summary>
		public bool page;
		public int count;
		public ISpreadsheetEventSink_MouseWheelEvent(bool page, int count) {
			this.page = page;
			this.count = count;
		}
	}
	public delegate void ISpreadsheetEventSink_MouseWheelEventHandler(object sender, ISpreadsheetEventSink_MouseWheelEvent e);

	public class ISpreadsheetEventSink_MouseUpEvent {
		/// <summary>
		/// Raw int button, shift state and coordinates as the control passed them. The MouseDown
		/// class below has the same shape.
		/// </summary>
		public int button;
		public int shift;
		public int x;
		public int y;
		public ISpreadsheetEventSink_MouseUpEvent(int button, int shift, int x, int y) {
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	public delegate void ISpreadsheetEventSink_MouseUpEventHandler(object sender, ISpreadsheetEventSink_MouseUpEvent e);

	public class ISpreadsheetEventSink_MouseOverEvent {
		/// <summary>
		/// Typed as Range, so the hit result the control reports is held as a range object.
		/// </summary>
		public OWC10.Range hitTestResults;
		public ISpreadsheetEventSink_MouseOverEvent(OWC10.Range hitTestResults) {
			this.hitTestResults = hitTestResults;
		}
	}
	public delegate void ISpreadsheetEventSink_MouseOverEventHandler(object sender, ISpreadsheetEventSink_MouseOverEvent e);

	public class ISpreadsheetEventSink_MouseOutEvent {
		/// <summary>
		/// The range passed with the event, stored unchanged.
		/// </summary>
		public OWC10.Range previousMouseLocation;
		public ISpreadsheetEventSink_MouseOutEvent(OWC10.Range previousMouseLocation) {
			this.previousMouseLocation = previousMouseLocation;
		}
	}
	public delegate void ISpreadsheetEventSink_MouseOutEventHandler(object sender, ISpreadsheetEventSink_MouseOutEvent e);

	public class ISpreadsheetEventSink_MouseDownEvent {
		public int button;
		public int shift;
		public int x;
		public int y;
		public ISpreadsheetEventSink_MouseDownEvent(int button, int shift, int x, int y) {
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	public delegate void ISpreadsheetEventSink_MouseDownEventHandler(object sender, ISpreadsheetEventSink_MouseDownEvent e);

	public class ISpreadsheetEventSink_KeyUpEvent {
		public int keyCode;
		public int shift;
		public ISpreadsheetEventSink_KeyUpEvent(int keyCode, int shift) {
			this.keyCode = keyCode;
			this.shift = shift;
		}
	}
	public delegate void ISpreadsheetEventSink_KeyUpEventHandler(object sender, ISpreadsheetEventSink_KeyUpEvent e);

	public class ISpreadsheetEventSink_KeyPressEvent {
		/// <summary>
		/// Plain key code; KeyUp and KeyDown hold keyCode and shift the same way.
		/// </summary>
		public int keyAscii;
		public ISpreadsheetEventSink_KeyPressEvent(int keyAscii) {
			this.keyAscii = keyAscii;
		}
	}
	public delegate void ISpreadsheetEventSink_KeyPressEventHandler(object sender, ISpreadsheetEventSink_KeyPressEvent e);

	public class ISpreadsheetEventSink_KeyDownEvent {
		public int keyCode;
		public int shift;
		public ISpreadsheetEventSink_KeyDownEvent(int keyCode, int shift) {
			this.keyCode = keyCode;
			this.shift = shift;
		}
	}
	public delegate void ISpreadsheetEventSink_KeyDownEventHandler(object sender, ISpreadsheetEventSink_KeyDownEvent e);

	/// <summary>
	/// Like the StartEdit class, this carries nothing beyond its default constructor.
	/// </summary>
	public class ISpreadsheetEventSink_EndEditEvent {
	}
	public delegate void ISpreadsheetEventSink_EndEditEventHandler(object sender, ISpreadsheetEventSink_EndEditEvent e);

	public class ISpreadsheetEventSink_CommandExecuteEvent {
		/// <summary>
		/// commandID stays an object with no conversion. Unlike the pivot counterpart, this class
		/// has no succeeded field.
		/// </summary>
		public object commandID;
		public ISpreadsheetEventSink_CommandExecuteEvent(object commandID) {
			this.commandID = commandID;
		}
	}
	public delegate void ISpreadsheetEventSink_CommandExecuteEventHandler(object sender, ISpreadsheetEventSink_CommandExecuteEvent e);

	public class ISpreadsheetEventSink_CommandBeforeExecuteEvent {
		public object commandID;
		/// <summary>
		/// Holds the wrapper itself rather than a value. A handler answers through cancel.Value,
		/// and the constructor stores whatever wrapper it is given, null included.
		/// </summary>
		public OWC10.ByRef cancel;
		public ISpreadsheetEventSink_CommandBeforeExecuteEvent(object commandID, OWC10.ByRef cancel) {
			this.commandID = commandID;
			this.cancel = cancel;
		}
	}
	public delegate void ISpreadsheetEventSink_CommandBeforeExecuteEventHandler(object sender, ISpreadsheetEventSink_CommandBeforeExecuteEvent e);

	public class ISpreadsheetEventSink_CommandTipTextEvent {
		public object commandID;
		/// <summary>
		/// A wrapper, like cancel above. The tip text a handler wants shown is set on its Value.
		/// </summary>
		public OWC10.ByRef tipText;
		public ISpreadsheetEventSink_CommandTipTextEvent(object commandID, OWC10.ByRef tipText) {
			this.commandID = commandID;
			this.tipText = tipText;
		}
	}
	public delegate void ISpreadsheetEventSink_CommandTipTextEventHandler(object sender, ISpreadsheetEventSink_CommandTipTextEvent e);

	public class ISpreadsheetEventSink_CommandCheckedEvent {
		public object commandID;
		public OWC10.ByRef @checked;
		public ISpreadsheetEventSink_CommandCheckedEvent(object commandID, OWC10.ByRef @checked) {
			this.commandID = commandID;
			this.@checked = @checked;
		}
	}
	public delegate void ISpreadsheetEventSink_CommandCheckedEventHandler(object sender, ISpreadsheetEventSink_CommandCheckedEvent e);

	public class ISpreadsheetEventSink_CommandEnabledEvent {
		public object commandID;
		/// <summary>
		/// A wrapper whose Value a handler sets. The field itself is stored exactly as passed to
		/// the constructor.
		/// </summary>
		public OWC10.ByRef enabled;
		public ISpreadsheetEventSink_CommandEnabledEvent(object commandID, OWC10.ByRef enabled) {
			this.commandID = commandID;
			this.enabled = enabled;
		}
	}
	public delegate void ISpreadsheetEventSink_CommandEnabledEventHandler(object sender, ISpreadsheetEventSink_CommandEnabledEvent e);

	public class ISpreadsheetEventSink_BeforeKeyUpEvent {
		public int keyCode;
		public int shift;
		/// <summary>
		/// Only cancel is a wrapper. keyCode and shift are plain int copies, and the same split
		/// holds for BeforeKeyPress and BeforeKeyDown.
		/// </summary>
		public OWC10.ByRef cancel;
		public ISpreadsheetEventSink_BeforeKeyUpEvent(int keyCode, int shift, OWC10.ByRef cancel) {
			this.keyCode = keyCode;
			this.shift = shift;
			this.cancel = cancel;
		}
	}
	public delegate void ISpreadsheetEventSink_BeforeKeyUpEventHandler(object sender, ISpreadsheetEventSink_BeforeKeyUpEvent e);

	public class ISpreadsheetEventSink_BeforeKeyPressEvent {
		public int keyAscii;
		public OWC10.ByRef cancel;
		public ISpreadsheetEventSink_BeforeKeyPressEvent(int keyAscii, OWC10.ByRef cancel) {
			this.keyAscii = keyAscii;
			this.cancel = cancel;
		}
	}
	public delegate void ISpreadsheetEventSink_BeforeKeyPressEventHandler(object sender, ISpreadsheetEventSink_BeforeKeyPressEvent e);

	public class ISpreadsheetEventSink_BeforeKeyDownEvent {
		public int keyCode;
		public int shift;
		public OWC10.ByRef cancel;
		public ISpreadsheetEventSink_BeforeKeyDownEvent(int keyCode, int shift, OWC10.ByRef cancel) {
			this.keyCode = keyCode;
			this.shift = shift;
			this.cancel = cancel;
		}
	}
	public delegate void ISpreadsheetEventSink_BeforeKeyDownEventHandler(object sender, ISpreadsheetEventSink_BeforeKeyDownEvent e);

	public class ISpreadsheetEventSink_BeforeContextMenuEvent {
		public int x;
		public int y;
		/// <summary>
		/// Two separate wrappers, each with its own Value, while x and y are plain ints.
		/// </summary>
		public OWC10.ByRef menu;
		public OWC10.ByRef defaultMenu;
		public ISpreadsheetEventSink_BeforeContextMenuEvent(int x, int y, OWC10.ByRef menu, OWC10.ByRef defaultMenu) {
			this.x = x;
			this.y = y;
			this.menu = menu;
			this.defaultMenu = defaultMenu;
		}
	}
	public delegate void ISpreadsheetEventSink_BeforeContextMenuEventHandler(object sender, ISpreadsheetEventSink_BeforeContextMenuEvent e);
}
