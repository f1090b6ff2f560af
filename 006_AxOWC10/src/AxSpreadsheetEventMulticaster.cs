using System;
namespace AxOWC10 {
	/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster"]/*' />
	/// <devdoc>
	///    This class is used to channel the events
	///    originating from the ActiveX Sink to the AxSpreadsheet.
	/// </devdoc>
	[System.Runtime.InteropServices.ComVisible(false)]
	public class AxSpreadsheetEventMulticaster : OWC10.ISpreadsheetEventSink {
		/// <summary>
		/// The wrapper that owns this sink. It is fixed at construction and never replaced, so one
		/// multicaster serves exactly one AxSpreadsheet.
		/// </summary>
		private AxSpreadsheet parent;
		/// <summary>
		/// The multicaster is created by AxSpreadsheet.CreateSink and is not meant to be shared
		/// between controls. The parent must not be null, because every sink method calls through
		/// it without checking.
		/// </summary>
		public AxSpreadsheetEventMulticaster(AxSpreadsheet parent) {
			this.parent = parent;
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.ViewChange"]/*' />
		public virtual void ViewChange(object Sh, object ViewType) {
			// COM sink method names must match ISpreadsheetEventSink exactly, so renaming these
			// methods breaks the interface implementation. Each one wraps its arguments in an
			// event object and raises it with the parent as the sender.
			parent.RaiseOnViewChange(parent, new ISpreadsheetEventSink_ViewChangeEvent(Sh, ViewType)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.StartEdit"]/*' />
		public virtual void StartEdit() {
			parent.RaiseOnStartEdit(parent, new ISpreadsheetEventSink_StartEditEvent());
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetFollowHyperlink"]/*' />
		public virtual void SheetFollowHyperlink(object Target) {
			parent.RaiseOnSheetFollowHyperlink(parent, new ISpreadsheetEventSink_SheetFollowHyperlinkEvent(Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetDeactivate"]/*' />
		public virtual void SheetDeactivate(object Sh) {
			parent.RaiseOnSheetDeactivate(parent, new ISpreadsheetEventSink_SheetDeactivateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetChange"]/*' />
		public virtual void SheetChange(object Sh, OWC10.Range Target) {
			parent.RaiseOnSheetChange(parent, new ISpreadsheetEventSink_SheetChangeEvent(Sh, Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetCalculate"]/*' />
		public virtual void SheetCalculate(object Sh) {
			parent.RaiseOnSheetCalculate(parent, new ISpreadsheetEventSink_SheetCalculateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetActivate"]/*' />
		public virtual void SheetActivate(object Sh) {
			parent.RaiseOnSheetActivate(parent, new ISpreadsheetEventSink_SheetActivateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SelectionChanging"]/*' />
		public virtual void SelectionChanging(OWC10.Range Target) {
			parent.RaiseOnSelectionChanging(parent, new ISpreadsheetEventSink_SelectionChangingEvent(Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SelectionChange"]/*' />
		public virtual void SelectionChange() {
			// Events without arguments pass EventArgs.Empty, so no new object is allocated for
			// each event.
			parent.RaiseOnSelectionChange(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseWheelEvent"]/*' />
		public virtual void MouseWheelEvent(object Object, short Direction, short Shift, int X, int Y, short DefaultCancel, short DefaultEcho) {
			// The mouse arguments are copied into the event object in the order the control
			// supplies them: object, direction or button, shift state, coordinates, and the two
			// default flags.
			parent.RaiseOnMouseWheelEvent(parent, new ISpreadsheetEventSink_MouseWheelEvent(Object, Direction, Shift, X, Y, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseUpEvent"]/*' />
		public virtual void MouseUpEvent(object Object, short Button, short Shift, int X, int Y, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnMouseUpEvent(parent, new ISpreadsheetEventSink_MouseUpEvent(Object, Button, Shift, X, Y, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseOver"]/*' />
		public virtual void MouseOver(OWC10.Range hitTestResults) {
			parent.RaiseOnMouseOver(parent, new ISpreadsheetEventSink_MouseOverEvent(hitTestResults)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseOut"]/*' />
		public virtual void MouseOut(OWC10.Range previousMouseLocation) {
			parent.RaiseOnMouseOut(parent, new ISpreadsheetEventSink_MouseOutEvent(previousMouseLocation)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseDownEvent"]/*' />
		public virtual void MouseDownEvent(object Object, short Button, short Shift, int X, int Y, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnMouseDownEvent(parent, new ISpreadsheetEventSink_MouseDownEvent(Object, Button, Shift, X, Y, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.LoadCompleted"]/*' />
		public virtual void LoadCompleted() {
			parent.RaiseOnLoadCompleted(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyUpEvent"]/*' />
		public virtual void KeyUpEvent(object Object, short KeyCode, short Shift, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnKeyUpEvent(parent, new ISpreadsheetEventSink_KeyUpEvent(Object, KeyCode, Shift, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyPressEvent"]/*' />
		public virtual void KeyPressEvent(object Object, ref short KeyAscii, short DefaultCancel, short DefaultEcho) {
			// KeyAscii arrives by reference, but only its current value is put into the event
			// object. This method does not assign anything back to the ref parameter.
			parent.RaiseOnKeyPressEvent(parent, new ISpreadsheetEventSink_KeyPressEvent(Object, KeyAscii, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyDownEvent"]/*' />
		public virtual void KeyDownEvent(object Object, short KeyCode, short Shift, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnKeyDownEvent(parent, new ISpreadsheetEventSink_KeyDownEvent(Object, KeyCode, Shift, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.Initialize"]/*' />
		public virtual void Initialize() {
			parent.RaiseOnInitialize(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.EndEdit"]/*' />
		public virtual void EndEdit() {
			parent.RaiseOnEndEdit(parent, new ISpreadsheetEventSink_EndEditEvent());
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.DblClick"]/*' />
		public virtual void DblClick() {
			parent.RaiseOnDblClick(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandExecute"]/*' />
		public virtual void CommandExecute(int CommandID) {
			parent.RaiseOnCommandExecute(parent, new ISpreadsheetEventSink_CommandExecuteEvent(CommandID)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandBeforeExecute"]/*' />
		public virtual void CommandBeforeExecute(int CommandID, ref bool Cancel, ref bool ShowDefaultUI) {
			// Cancel and ShowDefaultUI arrive by reference, and their current values are passed
			// into the event object. Nothing is written back to the ref parameters in this method.
			parent.RaiseOnCommandBeforeExecute(parent, new ISpreadsheetEventSink_CommandBeforeExecuteEvent(CommandID, Cancel, ShowDefaultUI)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandTipText"]/*' />
		public virtual void CommandTipText(int CommandID, ref string TipText) {
			parent.RaiseOnCommandTipText(parent, new ISpreadsheetEventSink_CommandTipTextEvent(CommandID, TipText)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandChecked"]/*' />
		public virtual void CommandChecked(int CommandID, ref bool Checked) {
			parent.RaiseOnCommandChecked(parent, new ISpreadsheetEventSink_CommandCheckedEvent(CommandID, Checked)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandEnabled"]/*' />
		public virtual void CommandEnabled(int CommandID, ref bool Enabled) {
			parent.RaiseOnCommandEnabled(parent, new ISpreadsheetEventSink_CommandEnabledEvent(CommandID, Enabled)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.ClickEvent"]/*' />
		public virtual void ClickEvent() {
			parent.RaiseOnClickEvent(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyUp"]/*' />
		public virtual void BeforeKeyUp(object Object, ref short KeyCode, short Shift, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnBeforeKeyUp(parent, new ISpreadsheetEventSink_BeforeKeyUpEvent(Object, KeyCode, Shift, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyPress"]/*' />
		public virtual void BeforeKeyPress(object Object, ref short KeyAscii, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnBeforeKeyPress(parent, new ISpreadsheetEventSink_BeforeKeyPressEvent(Object, KeyAscii, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyDown"]/*' />
		public virtual void BeforeKeyDown(object Object, ref short KeyCode, short Shift, short DefaultCancel, short DefaultEcho) {
			parent.RaiseOnBeforeKeyDown(parent, new ISpreadsheetEventSink_BeforeKeyDownEvent(Object, KeyCode, Shift, DefaultCancel, DefaultEcho)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeContextMenu"]/*' />
		public virtual void BeforeContextMenu(ref int x, ref int y, object menu, ref bool defaultMenu) {
			// x, y and defaultMenu arrive by reference, and their current values are copied into
			// the event object. menu is passed through as the same object reference.
			parent.RaiseOnBeforeContextMenu(parent, new ISpreadsheetEventSink_BeforeContextMenuEvent(x, y, menu, defaultMenu)); 
		}
	}
}
