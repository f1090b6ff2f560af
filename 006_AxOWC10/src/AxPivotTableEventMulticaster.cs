/*
 * Relays each IPivotControlEvents callback of the pivot control to the AxPivotTable given at
 * construction, through that table's matching RaiseOn method. Callbacks with no arguments pass the
 * shared EventArgs.Empty instead of allocating an argument object. For by-reference arguments the
 * steps are always the same: copy the incoming value into the new argument object, raise, then
 * copy the field back. A value no handler touched therefore returns to the control unchanged. The
 * class keeps no state besides the parent reference and adds no logic of its own.
 */
using System;
namespace AxOWC10 {
	/// <summary>
	/// Channels the events originating from the control's IPivotControlEvents connection to the
	/// AxPivotTable that owns it, as AxSpreadsheetEventMulticaster does for the spreadsheet. Each
	/// method wraps its arguments in an event object and raises it with the parent as the sender;
	/// the arguments passed by reference are then set from the event object, so that the control
	/// sees what a handler changed.
	/// </summary>
	[System.Runtime.InteropServices.ComVisible(false)]
	public class AxPivotTableEventMulticaster : OWC10.IPivotControlEvents {
		/// <summary>
		/// The table whose events are raised. It also serves as the sender of every event, and
		/// nothing reassigns it after construction.
		/// </summary>
		private AxPivotTable parent;
		/// <summary>
		/// No null check is made here. Every callback dereferences parent, so a null passed in
		/// would surface as a NullReferenceException on the control's first event.
		/// </summary>
		public AxPivotTableEventMulticaster(AxPivotTable parent) {
			this.parent = parent;
		}
		public virtual void SelectionChange() {
			parent.RaiseOnSelectionChange(parent, System.EventArgs.Empty);
		}
		public virtual void ViewChange(OWC10.PivotViewReasonEnum Reason) {
			parent.RaiseOnViewChange(parent, new IPivotControlEvents_ViewChangeEvent(Reason));
		}
		public virtual void DataChange(OWC10.PivotDataReasonEnum Reason) {
			parent.RaiseOnDataChange(parent, new IPivotControlEvents_DataChangeEvent(Reason));
		}
		public virtual void PivotTableChange(OWC10.PivotTableReasonEnum Reason) {
			parent.RaiseOnPivotTableChange(parent, new IPivotControlEvents_PivotTableChangeEvent(Reason));
		}
		public virtual void BeforeQuery() {
			parent.RaiseOnBeforeQuery(parent, System.EventArgs.Empty);
		}
		public virtual void Query() {
			parent.RaiseOnQuery(parent, System.EventArgs.Empty);
		}
		public virtual void OnConnect() {
			parent.RaiseOnOnConnect(parent, System.EventArgs.Empty);
		}
		public virtual void OnDisconnect() {
			parent.RaiseOnOnDisconnect(parent, System.EventArgs.Empty);
		}
		public virtual void MouseDown(int Button, int Shift, int x, int y) {
			parent.RaiseOnMouseDownEvent(parent, new IPivotControlEvents_MouseDownEvent(Button, Shift, x, y));
		}
		public virtual void MouseMove(int Button, int Shift, int x, int y) {
			parent.RaiseOnMouseMoveEvent(parent, new IPivotControlEvents_MouseMoveEvent(Button, Shift, x, y));
		}
		public virtual void MouseUp(int Button, int Shift, int x, int y) {
			parent.RaiseOnMouseUpEvent(parent, new IPivotControlEvents_MouseUpEvent(Button, Shift, x, y));
		}
		public virtual void MouseWheel(bool Page, int Count) {
			parent.RaiseOnMouseWheelEvent(parent, new IPivotControlEvents_MouseWheelEvent(Page, Count));
		}
		public virtual void Click() {
			parent.RaiseOnClickEvent(parent, System.EventArgs.Empty);
		}
		public virtual void DblClick() {
			parent.RaiseOnDblClick(parent, System.EventArgs.Empty);
		}
		/// <summary>
		/// Example: the control calls with Enabled = true, and a handler sets e.enabled = false.
		/// After RaiseOnCommandEnabled returns, Enabled becomes false and the control receives
		/// false. If no handler changes the field, the original true goes back.
		/// </summary>
		public virtual void CommandEnabled(object Command, ref object Enabled) {
			IPivotControlEvents_CommandEnabledEvent e = new IPivotControlEvents_CommandEnabledEvent(Command, Enabled);
			parent.RaiseOnCommandEnabled(parent, e);
			Enabled = e.enabled;
		}
		public virtual void CommandChecked(object Command, ref object Checked) {
			IPivotControlEvents_CommandCheckedEvent e = new IPivotControlEvents_CommandCheckedEvent(Command, Checked);
			parent.RaiseOnCommandChecked(parent, e);
			// The field is written @checked because checked is a C# keyword.
			Checked = e.@checked;
		}
		public virtual void CommandTipText(object Command, ref object Caption) {
			IPivotControlEvents_CommandTipTextEvent e = new IPivotControlEvents_CommandTipTextEvent(Command, Caption);
			parent.RaiseOnCommandTipText(parent, e);
			Caption = e.caption;
		}
		public virtual void CommandBeforeExecute(object Command, ref object Cancel) {
			IPivotControlEvents_CommandBeforeExecuteEvent e = new IPivotControlEvents_CommandBeforeExecuteEvent(Command, Cancel);
			parent.RaiseOnCommandBeforeExecute(parent, e);
			Cancel = e.cancel;
		}
		/// <summary>
		/// Succeeded is passed by value, so unlike the four Command callbacks above nothing is
		/// written back after raising.
		/// </summary>
		public virtual void CommandExecute(object Command, bool Succeeded) {
			parent.RaiseOnCommandExecute(parent, new IPivotControlEvents_CommandExecuteEvent(Command, Succeeded));
		}
		public virtual void KeyDown(int KeyCode, int Shift) {
			parent.RaiseOnKeyDownEvent(parent, new IPivotControlEvents_KeyDownEvent(KeyCode, Shift));
		}
		public virtual void KeyUp(int KeyCode, int Shift) {
			parent.RaiseOnKeyUpEvent(parent, new IPivotControlEvents_KeyUpEvent(KeyCode, Shift));
		}
		public virtual void KeyPress(int KeyAscii) {
			parent.RaiseOnKeyPressEvent(parent, new IPivotControlEvents_KeyPressEvent(KeyAscii));
		}
		/// <summary>
		/// In the three BeforeKey callbacks only Cancel goes back to the control. A change a
		/// handler makes to keyCode, shift or keyAscii in the event object is dropped.
		/// </summary>
		public virtual void BeforeKeyDown(int KeyCode, int Shift, ref object Cancel) {
			IPivotControlEvents_BeforeKeyDownEvent e = new IPivotControlEvents_BeforeKeyDownEvent(KeyCode, Shift, Cancel);
			parent.RaiseOnBeforeKeyDown(parent, e);
			Cancel = e.cancel;
		}
		public virtual void BeforeKeyUp(int KeyCode, int Shift, ref object Cancel) {
			IPivotControlEvents_BeforeKeyUpEvent e = new IPivotControlEvents_BeforeKeyUpEvent(KeyCode, Shift, Cancel);
			parent.RaiseOnBeforeKeyUp(parent, e);
			Cancel = e.cancel;
		}
		public virtual void BeforeKeyPress(int KeyAscii, ref object Cancel) {
			IPivotControlEvents_BeforeKeyPressEvent e = new IPivotControlEvents_BeforeKeyPressEvent(KeyAscii, Cancel);
			parent.RaiseOnBeforeKeyPress(parent, e);
			Cancel = e.cancel;
		}
		/// <summary>
		/// x and y are only reported. Menu and Cancel are both copied back, Menu first.
		/// </summary>
		public virtual void BeforeContextMenu(int x, int y, ref object Menu, ref object Cancel) {
			IPivotControlEvents_BeforeContextMenuEvent e = new IPivotControlEvents_BeforeContextMenuEvent(x, y, Menu, Cancel);
			parent.RaiseOnBeforeContextMenu(parent, e);
			Menu = e.menu;
			Cancel = e.cancel;
		}
		/// <summary>
		/// Selection and ActiveObject are in-only. Each of the five ref arguments is taken back
		/// from the field of the same name. A handler can therefore, for example, replace
		/// initialValue, or set cancel and errorDescription together in one call.
		/// </summary>
		public virtual void StartEdit(object Selection, object ActiveObject, ref object InitialValue, ref object ArrowMode, ref object CaretPosition, ref object Cancel, ref object ErrorDescription) {
			IPivotControlEvents_StartEditEvent e = new IPivotControlEvents_StartEditEvent(Selection, ActiveObject, InitialValue, ArrowMode, CaretPosition, Cancel, ErrorDescription);
			parent.RaiseOnStartEditEvent(parent, e);
			InitialValue = e.initialValue;
			ArrowMode = e.arrowMode;
			CaretPosition = e.caretPosition;
			Cancel = e.cancel;
			ErrorDescription = e.errorDescription;
		}
		/// <summary>
		/// Accept is in-only. FinalValue, Cancel and ErrorDescription are returned to the control
		/// in that order.
		/// </summary>
		public virtual void EndEdit(bool Accept, ref object FinalValue, ref object Cancel, ref object ErrorDescription) {
			IPivotControlEvents_EndEditEvent e = new IPivotControlEvents_EndEditEvent(Accept, FinalValue, Cancel, ErrorDescription);
			parent.RaiseOnEndEditEvent(parent, e);
			FinalValue = e.finalValue;
			Cancel = e.cancel;
			ErrorDescription = e.errorDescription;
		}
		/// <summary>
		/// Here the ref argument comes first, before the in-only SourceObject, and the event
		/// object's constructor takes them in the same order.
		/// </summary>
		public virtual void BeforeScreenTip(ref object ScreenTipText, object SourceObject) {
			IPivotControlEvents_BeforeScreenTipEvent e = new IPivotControlEvents_BeforeScreenTipEvent(ScreenTipText, SourceObject);
			parent.RaiseOnBeforeScreenTip(parent, e);
			ScreenTipText = e.screenTipText;
		}
	}
}
