/*
 * Receives the spreadsheet control's COM events by implementing OWC10.ISpreadsheetEventSink and
 * turns each one into a call on the owning AxSpreadsheet. AxSpreadsheet.CreateSink creates it with
 * itself as parent and connects it to the control's connection point, so the control calls these
 * methods directly. Each method packs some of its arguments into an event-args object, or uses
 * EventArgs.Empty where there are none, and passes it with the parent as sender to the matching
 * internal RaiseOn method. Wrapper objects for in/out arguments go into the args unchanged.
 */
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
		/// The AxSpreadsheet whose RaiseOn methods receive every event; it is also passed as the
		/// sender.
		/// </summary>
		private AxSpreadsheet parent;
		/// <summary>
		/// parent must not be null, since every event method calls through it.
		/// </summary>
		public AxSpreadsheetEventMulticaster(AxSpreadsheet parent) {
			// Stored once; the multicaster never changes owner.
			this.parent = parent;
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.ViewChange"]/*' />
		public virtual void ViewChange(OWC10.Range Target) {
			// Target is wrapped in the event object; sender is the parent, not this multicaster.
			parent.RaiseOnViewChange(parent, new ISpreadsheetEventSink_ViewChangeEvent(Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.StartEdit"]/*' />
		public virtual void StartEdit(object Selection, OWC10.ByRef InitialValue, OWC10.ByRef Cancel, OWC10.ByRef ErrorDescription) {
			parent.RaiseOnStartEdit(parent, new ISpreadsheetEventSink_StartEditEvent());
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetFollowHyperlink"]/*' />
		public virtual void SheetFollowHyperlink(OWC10.Worksheet Sh, OWC10.Hyperlink Target) {
			// Only the hyperlink goes into the event object; the worksheet argument stays here.
			parent.RaiseOnSheetFollowHyperlink(parent, new ISpreadsheetEventSink_SheetFollowHyperlinkEvent(Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetDeactivate"]/*' />
		public virtual void SheetDeactivate(OWC10.Worksheet Sh) {
			// The deactivated worksheet goes into the event object.
			parent.RaiseOnSheetDeactivate(parent, new ISpreadsheetEventSink_SheetDeactivateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetChange"]/*' />
		public virtual void SheetChange(OWC10.Worksheet Sh, OWC10.Range Target) {
			// Both the worksheet and the changed range are packed, in that order.
			parent.RaiseOnSheetChange(parent, new ISpreadsheetEventSink_SheetChangeEvent(Sh, Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetCalculate"]/*' />
		public virtual void SheetCalculate(OWC10.Worksheet Sh) {
			// The recalculated worksheet goes into the event object.
			parent.RaiseOnSheetCalculate(parent, new ISpreadsheetEventSink_SheetCalculateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SheetActivate"]/*' />
		public virtual void SheetActivate(OWC10.Worksheet Sh) {
			// The activated worksheet goes into the event object.
			parent.RaiseOnSheetActivate(parent, new ISpreadsheetEventSink_SheetActivateEvent(Sh)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SelectionChanging"]/*' />
		public virtual void SelectionChanging(OWC10.Range Target) {
			// The target range goes into the event object.
			parent.RaiseOnSelectionChanging(parent, new ISpreadsheetEventSink_SelectionChangingEvent(Target)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.SelectionChange"]/*' />
		public virtual void SelectionChange() {
			// No arguments arrive, so the shared EventArgs.Empty instance is passed instead of a
			// new object.
			parent.RaiseOnSelectionChange(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseWheelEvent"]/*' />
		public virtual void MouseWheel(bool Page, int Count) {
			// The mouse arguments are copied into the event object in the order the control
			// supplies them.
			parent.RaiseOnMouseWheelEvent(parent, new ISpreadsheetEventSink_MouseWheelEvent(Page, Count)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseUpEvent"]/*' />
		public virtual void MouseUp(int Button, int Shift, int x, int y) {
			// All four arguments are copied into the event object in the order received.
			parent.RaiseOnMouseUpEvent(parent, new ISpreadsheetEventSink_MouseUpEvent(Button, Shift, x, y)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseOver"]/*' />
		public virtual void MouseOver(int Button, int Shift, OWC10.Range hitTestResults) {
			// Only hitTestResults is packed; Button and Shift stay here.
			parent.RaiseOnMouseOver(parent, new ISpreadsheetEventSink_MouseOverEvent(hitTestResults)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseOut"]/*' />
		public virtual void MouseOut(int Button, int Shift, OWC10.Range previousMouseLocation) {
			// Only the previous location is packed; Button and Shift stay here.
			parent.RaiseOnMouseOut(parent, new ISpreadsheetEventSink_MouseOutEvent(previousMouseLocation)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.MouseDownEvent"]/*' />
		public virtual void MouseDown(int Button, int Shift, int x, int y) {
			// All four arguments are copied, matching MouseUp.
			parent.RaiseOnMouseDownEvent(parent, new ISpreadsheetEventSink_MouseDownEvent(Button, Shift, x, y)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.LoadCompleted"]/*' />
		public virtual void LoadCompleted() {
			// No arguments, so EventArgs.Empty is used.
			parent.RaiseOnLoadCompleted(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyUpEvent"]/*' />
		public virtual void KeyUp(int KeyCode, int Shift) {
			// Key code and shift state are copied into the event object.
			parent.RaiseOnKeyUpEvent(parent, new ISpreadsheetEventSink_KeyUpEvent(KeyCode, Shift)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyPressEvent"]/*' />
		public virtual void KeyPress(int KeyAscii) {
			// The single character code is copied into the event object.
			parent.RaiseOnKeyPressEvent(parent, new ISpreadsheetEventSink_KeyPressEvent(KeyAscii)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.KeyDownEvent"]/*' />
		public virtual void KeyDown(int KeyCode, int Shift) {
			// Key code and shift state are copied, matching KeyUp.
			parent.RaiseOnKeyDownEvent(parent, new ISpreadsheetEventSink_KeyDownEvent(KeyCode, Shift)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.Initialize"]/*' />
		public virtual void Initialize() {
			// No arguments, so EventArgs.Empty is used.
			parent.RaiseOnInitialize(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.EndEdit"]/*' />
		public virtual void EndEdit(bool Accept, OWC10.ByRef FinalValue, OWC10.ByRef Cancel, OWC10.ByRef ErrorDescription) {
			parent.RaiseOnEndEdit(parent, new ISpreadsheetEventSink_EndEditEvent());
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.DblClick"]/*' />
		public virtual void DblClick() {
			// No arguments, so EventArgs.Empty is used.
			parent.RaiseOnDblClick(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandExecute"]/*' />
		public virtual void CommandExecute(object CommandID, bool Succeeded) {
			// Only CommandID is packed; Succeeded stays here.
			parent.RaiseOnCommandExecute(parent, new ISpreadsheetEventSink_CommandExecuteEvent(CommandID)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandBeforeExecute"]/*' />
		public virtual void CommandBeforeExecute(object CommandID, OWC10.ByRef Cancel) {
			// Cancel is an in/out wrapper, passed into the event object as it is: a handler that
			// sets its Value answers the control.
			parent.RaiseOnCommandBeforeExecute(parent, new ISpreadsheetEventSink_CommandBeforeExecuteEvent(CommandID, Cancel)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandTipText"]/*' />
		public virtual void CommandTipText(object CommandID, OWC10.ByRef TipText) {
			// TipText goes over as the same wrapper object, so a value a handler writes into it is
			// what the control sees after the call returns.
			parent.RaiseOnCommandTipText(parent, new ISpreadsheetEventSink_CommandTipTextEvent(CommandID, TipText)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandChecked"]/*' />
		public virtual void CommandChecked(object CommandID, OWC10.ByRef Checked) {
			// Checked goes over as the same wrapper, like TipText.
			parent.RaiseOnCommandChecked(parent, new ISpreadsheetEventSink_CommandCheckedEvent(CommandID, Checked)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.CommandEnabled"]/*' />
		public virtual void CommandEnabled(object CommandID, OWC10.ByRef Enabled) {
			// Enabled goes over as the same wrapper, like TipText.
			parent.RaiseOnCommandEnabled(parent, new ISpreadsheetEventSink_CommandEnabledEvent(CommandID, Enabled)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.ClickEvent"]/*' />
		public virtual void Click() {
			// No arguments, so EventArgs.Empty is used.
			parent.RaiseOnClickEvent(parent, System.EventArgs.Empty);
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyUp"]/*' />
		public virtual void BeforeKeyUp(int KeyCode, int Shift, OWC10.ByRef Cancel) {
			// The Cancel wrapper goes over unchanged, together with the copied key code and shift
			// state.
			parent.RaiseOnBeforeKeyUp(parent, new ISpreadsheetEventSink_BeforeKeyUpEvent(KeyCode, Shift, Cancel)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyPress"]/*' />
		public virtual void BeforeKeyPress(int KeyAscii, OWC10.ByRef Cancel) {
			// The Cancel wrapper goes over unchanged with the character code.
			parent.RaiseOnBeforeKeyPress(parent, new ISpreadsheetEventSink_BeforeKeyPressEvent(KeyAscii, Cancel)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeKeyDown"]/*' />
		public virtual void BeforeKeyDown(int KeyCode, int Shift, OWC10.ByRef Cancel) {
			// The Cancel wrapper goes over unchanged with the copied key code and shift state.
			parent.RaiseOnBeforeKeyDown(parent, new ISpreadsheetEventSink_BeforeKeyDownEvent(KeyCode, Shift, Cancel)); 
		}
		/// <include file='doc\AxSpreadsheetEventMulticaster.uex' path='docs/doc[@for="AxSpreadsheetEventMulticaster.BeforeContextMenu"]/*' />
		public virtual void BeforeContextMenu(int x, int y, OWC10.ByRef menu, OWC10.ByRef defaultMenu) {
			// x and y are copied into the event object. menu and defaultMenu are in/out wrappers,
			// passed through as the same object references.
			parent.RaiseOnBeforeContextMenu(parent, new ISpreadsheetEventSink_BeforeContextMenuEvent(x, y, menu, defaultMenu)); 
		}
	}
}
