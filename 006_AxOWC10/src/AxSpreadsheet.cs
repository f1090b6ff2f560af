/*
 * Hosts the spreadsheet ActiveX control in Windows Forms through AxHost and exposes its
 * properties, methods and events as managed members. AxHost creates the control from the class id
 * passed to the base constructor and calls the AttachInterfaces override, which stores the
 * control's ISpreadsheet interface in ocx. It also calls CreateSink, which connects an
 * AxSpreadsheetEventMulticaster to the control's event connection point. Every property and public
 * method except DataSource checks ocx first and throws InvalidActiveXStateException while it is
 * null, so they work only once the control exists. DataSource is cached in axDataSource and pushed
 * to the control either when it is set on a live control or when the control goes in-place active.
 * Events flow from the control into the multicaster, which builds an event-args object and calls
 * one of the internal RaiseOn methods here; those methods invoke the public events with this
 * control as sender.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing.Design;
namespace AxOWC10
{
	/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet"]/*' />
	/// <devdoc> 
	///    Wraps the spreadsheet ActiveX control
	/// </devdoc>
	[ClsidAttribute("{0002e551-0000-0000-c000-000000000046}")]
	[DesignTimeVisible(true)]
	[DefaultProperty("Caption")]
	public class AxSpreadsheet : AxHost
	{
		/// <summary>
		/// Typed COM interface of the hosted control, assigned by AttachInterfaces. It stays null
		/// until then, or for good if the cast there fails, and the public wrappers test it before
		/// each call.
		/// </summary>
		private OWC10.ISpreadsheet ocx = null;
		/// <summary>
		/// Receives the control's event calls and relays them to the RaiseOn methods below;
		/// CreateSink creates it with this control as its parent.
		/// </summary>
		private AxSpreadsheetEventMulticaster eventMulticaster = null;
		/// <summary>
		/// Advise connection between the control's ISpreadsheetEventSink connection point and
		/// eventMulticaster. CreateSink creates it and DetachSink disconnects it; it stays
		/// unassigned if CreateSink fails before the assignment.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;
		/// <summary>
		/// Managed copy of the data source. It is kept even while ocx is null, so OnInPlaceActive
		/// can hand it to the control later; the DataSource getter returns this field rather than
		/// asking the control.
		/// </summary>
		private msdatasrc.DataSource axDataSource;
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.AxSpreadsheet"]/*' />
		public AxSpreadsheet() : base("0002e551-0000-0000-c000-000000000046")
		{
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ActiveCell"]/*' />		
		[DispId(1101)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Range ActiveCell
		{
			// Returns the control's active cell as a Range. Browsable(false) hides it from the
			// property grid, and the Hidden serialization setting keeps the designer from writing
			// it into generated code.
			get
			{
				if (ocx == null)
				{
					// Reached when the control was never created or its ISpreadsheet interface was
					// not obtained; the exception carries the member name and marks the failure as
					// a property read.
					throw new AxHost.InvalidActiveXStateException("ActiveCell", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				// Forwards to the COM object on every read; nothing is cached in the wrapper, so
				// each call reflects the control's current state.
				return ocx.ActiveCell; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ActiveSheet"]/*' />		
		[DispId(1102)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Worksheet ActiveSheet
		{
			// Read-only here: only a getter is declared, and the Worksheet it returns comes
			// straight from the control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ActiveSheet", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ActiveSheet; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ActiveWindow"]/*' />		
		[DispId(1103)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Window ActiveWindow
		{
			// Returns the control's active Window object; like the other object-valued members it
			// is hidden from the grid and from designer serialization.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ActiveWindow", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ActiveWindow; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ActiveWorkbook"]/*' />		
		[DispId(1104)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Workbook ActiveWorkbook
		{
			// Returns the workbook the control reports as active; no setter exists, so the active
			// workbook cannot be changed through this wrapper property.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ActiveWorkbook", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ActiveWorkbook; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.AllowPropertyToolbox"]/*' />		
		[DispId(1008)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AllowPropertyToolbox
		{
			// Bindable(true) lets data binding target this property, while the Hidden setting
			// keeps it out of designer-generated code; reads and writes both need a live control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("AllowPropertyToolbox", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.AllowPropertyToolbox; 
			}			
			// Writes through at once. Unlike DataSource, a value assigned before the control
			// exists is not remembered; the assignment throws instead.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("AllowPropertyToolbox", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.AllowPropertyToolbox = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Application"]/*' />		
		[DispId(1105)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Spreadsheet Application
		{
			// Returns the control's Application object typed as OWC10.Spreadsheet; this is the COM
			// object's own view of itself, not this managed wrapper.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Application", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Application; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.AutoFit"]/*' />		
		[DispId(1009)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AutoFit
		{
			// Boolean property forwarded unchanged in both directions; it is bindable, and both
			// accessors require ocx.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("AutoFit", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.AutoFit; 
			}			
			// The setter throws with PropertySet as its kind, so callers can tell a failed write
			// from a failed read of the same name.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("AutoFit", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.AutoFit = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Build"]/*' />		
		[DispId(1106)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int Build
		{
			// Numeric build value reported by the control; read-only, visible in the property grid
			// but not serialized.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Build", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Build; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BuildNumber"]/*' />		
		[DispId(1107)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string BuildNumber
		{
			// Build information returned as a string rather than the int that Build returns; both
			// are read-only.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BuildNumber", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.BuildNumber; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Calculation"]/*' />		
		[DispId(1025)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual OWC10.XlCalculation Calculation
		{
			// Exchanges the OWC10.XlCalculation enum directly with the control; no mapping to
			// another type happens in the wrapper.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Calculation", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Calculation; 
			}			
			// The value is cast to XlCalculation, the property's own type, and passed straight
			// through to the control.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Calculation", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.Calculation = (OWC10.XlCalculation)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CalculationVersion"]/*' />		
		[DispId(1108)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int CalculationVersion
		{
			// Read-only integer from the control; it has no setter and is not serialized by the
			// designer.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CalculationVersion", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.CalculationVersion; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CanUndo"]/*' />		
		[DispId(1109)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CanUndo
		{
			// Read-only flag from the control; it is read fresh on each access, so it can change
			// after any edit or Undo call.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CanUndo", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.CanUndo; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Caption"]/*' />		
		[DispId(0)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string Caption
		{
			// DispId 0 marks Caption as the control's default dispatch member, and the class's
			// DefaultProperty attribute names it as the property the grid selects first.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Caption; 
			}			
			// Strings pass to the control as they are, null included; any checking of the text
			// happens beyond this wrapper.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.Caption = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Cells"]/*' />		
		[DispId(1110)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Range Cells
		{
			// Returns a Range for the cells of the control; each read asks the control again, so
			// keep the result rather than re-reading it in tight loops.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Cells", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Cells; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Columns"]/*' />		
		[DispId(1111)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Range Columns
		{
			// Column range from the control; hidden from the grid and from designer serialization
			// like the other Range members.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Columns", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Columns; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Commands"]/*' />		
		[DispId(1112)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.OCCommands Commands
		{
			// Returns the control's OCCommands collection; read-only from this wrapper.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Commands", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Commands; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Constants"]/*' />		
		[DispId(1113)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual object Constants
		{
			// Typed as object because the wrapper gives it no specific interface, so callers cast
			// the result themselves.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Constants", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Constants; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CSVData"]/*' />		
		[DispId(1002)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual string CSVData
		{
			// Sheet content as CSV text, readable and writable; hidden from the grid and not
			// serialized, so it is set only from code at run time.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CSVData", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.CSVData; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CSVData", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.CSVData = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CSVURL"]/*' />		
		[DispId(1003)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string CSVURL
		{
			// Location string forwarded to the control; unlike CSVData it is bindable and shown in
			// the property grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CSVURL", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.CSVURL; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CSVURL", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.CSVURL = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DataMember"]/*' />		
		[DispId(1114)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string DataMember
		{
			// Plain pass-through string; it is not cached, unlike DataSource, so it can be set
			// only after the control exists.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DataMember", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DataMember; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DataMember", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DataMember = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DataSource"]/*' />		
		[DispId(1115)]
		public virtual msdatasrc.DataSource DataSource
		{
			// Needs no live control: it returns the cached field, so it can be read at design time
			// or before creation without throwing.
			get
			{
				return axDataSource;
			}			
			set
			{
				// The value is cached first, so it survives even when it cannot be applied to the
				// control yet.
				axDataSource = value;
				// Applied to the control only when it exists and PropsValid() returns true;
				// otherwise OnInPlaceActive applies the cached value later. A null assignment is
				// cached the same way, but OnInPlaceActive then skips it.
				if (ocx!=null && PropsValid())
				{
					ocx.DataSource = value;
				}
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DataType"]/*' />		
		[DispId(1001)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string DataType
		{
			// Bindable string forwarded to the control; both accessors throw while ocx is null.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DataType", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DataType; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DataType", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DataType = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DesignMode"]/*' />		
		[DispId(1116)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DesignMode
		{
			// Reads the ActiveX control's own DesignMode flag. This public declaration hides the
			// protected DesignMode inherited from Component, so code in this class sees the
			// control's value.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DesignMode", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DesignMode; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Dirty"]/*' />		
		[DispId(1117)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool Dirty
		{
			// Read and written on the control; hidden from the grid, so it is changed only from
			// code.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Dirty", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Dirty; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Dirty", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.Dirty = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayBranding"]/*' />		
		[DispId(1118)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayBranding
		{
			// Boolean forwarded to the control; hidden from the grid and never written by the
			// designer.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayBranding", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayBranding; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayBranding", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayBranding = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayColumnHeadings"]/*' />		
		[DispId(1013)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayColumnHeadings
		{
			// Bindable but hidden from the grid; each access goes to the control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayColumnHeadings", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayColumnHeadings; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayColumnHeadings", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayColumnHeadings = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayDesignTimeUI"]/*' />		
		[DispId(1119)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DisplayDesignTimeUI
		{
			// Boolean forwarded to the control; it shows in the grid but is not serialized.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayDesignTimeUI", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayDesignTimeUI; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayDesignTimeUI", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayDesignTimeUI = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayGridlines"]/*' />		
		[DispId(1015)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayGridlines
		{
			// Bindable display flag forwarded in both directions; hidden from the property grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayGridlines", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayGridlines; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayGridlines", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayGridlines = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayHorizontalScrollBar"]/*' />		
		[DispId(1017)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayHorizontalScrollBar
		{
			// Display flag for the horizontal scroll bar, passed to and from the control
			// unchanged.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayHorizontalScrollBar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayHorizontalScrollBar; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayHorizontalScrollBar", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayHorizontalScrollBar = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayOfficeLogo"]/*' />		
		[DispId(1018)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DisplayOfficeLogo
		{
			// Bindable and visible in the grid; the value lives only in the control, since the
			// wrapper stores none of these flags.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayOfficeLogo", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayOfficeLogo; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayOfficeLogo", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayOfficeLogo = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayPropertyToolbox"]/*' />		
		[DispId(4002)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DisplayPropertyToolbox
		{
			// Bindable flag forwarded to the control; it has its own DispId separate from
			// AllowPropertyToolbox.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayPropertyToolbox", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayPropertyToolbox; 
			}			
			// Writes take effect in the control immediately; UpdatePropertyToolbox is a separate
			// call.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayPropertyToolbox", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayPropertyToolbox = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayRowHeadings"]/*' />		
		[DispId(1019)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayRowHeadings
		{
			// Bindable, hidden from the grid, forwarded in both directions.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayRowHeadings", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayRowHeadings; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayRowHeadings", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayRowHeadings = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayTitleBar"]/*' />		
		[DispId(1022)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DisplayTitleBar
		{
			// Flag forwarded to the control; TitleBar returns the related object.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayTitleBar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayTitleBar; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayTitleBar", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayTitleBar = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayToolbar"]/*' />		
		[DispId(1023)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DisplayToolbar
		{
			// Boolean forwarded to the control; Toolbar returns the related object.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayToolbar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayToolbar; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayToolbar", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayToolbar = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayVerticalScrollBar"]/*' />		
		[DispId(1021)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayVerticalScrollBar
		{
			// Display flag for the vertical scroll bar, mirroring DisplayHorizontalScrollBar.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayVerticalScrollBar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayVerticalScrollBar; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayVerticalScrollBar", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayVerticalScrollBar = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DisplayWorkbookTabs"]/*' />		
		[DispId(1024)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool DisplayWorkbookTabs
		{
			// Bindable flag forwarded unchanged; hidden from the grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayWorkbookTabs", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.DisplayWorkbookTabs; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DisplayWorkbookTabs", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.DisplayWorkbookTabs = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.EnableEvents"]/*' />		
		[DispId(1026)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool EnableEvents
		{
			// Forwarded to the control only; this setter does not touch the sink connection made
			// in CreateSink.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableEvents", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.EnableEvents; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableEvents", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.EnableEvents = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.EnableUndo"]/*' />		
		[DispId(1029)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual bool EnableUndo
		{
			// Boolean forwarded to the control; hidden from the grid and set only from code.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableUndo", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.EnableUndo; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableUndo", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.EnableUndo = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.HTMLData"]/*' />		
		[DispId(1004)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual string HTMLData
		{
			// Sheet content as HTML text, readable and writable at run time only.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HTMLData", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.HTMLData; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HTMLData", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.HTMLData = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.HTMLURL"]/*' />		
		[DispId(1005)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string HTMLURL
		{
			// Bindable location string forwarded to the control, parallel to CSVURL and XMLURL.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HTMLURL", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.HTMLURL; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("HTMLURL", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.HTMLURL = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.InstanceID"]/*' />		
		[DispId(1033)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual uint InstanceID
		{
			// Unsigned value read from the control; read-only and hidden from the grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("InstanceID", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.InstanceID; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.LanguageSettings"]/*' />		
		[DispId(1121)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.OWCLanguageSettings LanguageSettings
		{
			// Returns the control's OWCLanguageSettings object; read-only.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LanguageSettings", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.LanguageSettings; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MaxHeight"]/*' />		
		[DispId(1036)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual object MaxHeight
		{
			// Typed as object, so whatever value the caller supplies reaches the control without
			// conversion in the wrapper.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxHeight", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MaxHeight; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxHeight", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.MaxHeight = value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MaxWidth"]/*' />		
		[DispId(1038)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual object MaxWidth
		{
			// Same object-typed pass-through as MaxHeight; no cast is applied in either accessor.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxWidth", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MaxWidth; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MaxWidth", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.MaxWidth = value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MajorVersion"]/*' />		
		[DispId(1122)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MajorVersion
		{
			// Returned as an int, while MinorVersion below comes back as a string.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MajorVersion", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MajorVersion; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MinorVersion"]/*' />		
		[DispId(1123)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string MinorVersion
		{
			// Read-only string from the control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MinorVersion", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MinorVersion; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MoveAfterReturn"]/*' />		
		[DispId(1039)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MoveAfterReturn
		{
			// Bindable boolean forwarded unchanged; MoveAfterReturnDirection is a separate
			// property.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MoveAfterReturn", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MoveAfterReturn; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MoveAfterReturn", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.MoveAfterReturn = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MoveAfterReturnDirection"]/*' />		
		[DispId(1040)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual OWC10.XlDirection MoveAfterReturnDirection
		{
			// Exchanges the OWC10.XlDirection enum directly with the control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MoveAfterReturnDirection", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.MoveAfterReturnDirection; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("MoveAfterReturnDirection", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.MoveAfterReturnDirection = (OWC10.XlDirection)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CtlName"]/*' />		
		[DispId(1124)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]		     
		public virtual string CtlName
		{
			// Reads the control's Name; the managed identifier differs because Control.Name is
			// already inherited through AxHost.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CtlName", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Name; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Names"]/*' />		
		[DispId(1125)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Names Names
		{
			// Returns the control's Names collection; read-only and hidden from the grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Names", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Names; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.RevisionNumber"]/*' />		
		[DispId(1127)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string RevisionNumber
		{
			// Read-only string from the control, not serialized.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("RevisionNumber", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.RevisionNumber; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CtlRightToLeft"]/*' />		
		[DispId(1042)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CtlRightToLeft
		{
			// Maps to the control's RightToLeft; the Ctl prefix keeps it apart from the
			// RightToLeft property inherited from Control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CtlRightToLeft", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.RightToLeft; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CtlRightToLeft", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.RightToLeft = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Rows"]/*' />		
		[DispId(1128)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Range Rows
		{
			// Row range from the control, read fresh on each access.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Rows", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Rows; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ScreenUpdating"]/*' />		
		[DispId(1044)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ScreenUpdating
		{
			// Bindable boolean forwarded to the control; the wrapper keeps no copy, so a value set
			// before creation cannot be kept.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ScreenUpdating", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ScreenUpdating; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ScreenUpdating", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.ScreenUpdating = (bool)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Selection"]/*' />		
		[DispId(1045)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Range Selection
		{
			// Returns the control's current selection as a Range; read-only here.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Selection", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Selection; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Sheets"]/*' />		
		[DispId(1129)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Sheets Sheets
		{
			// Returns the control's Sheets collection.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Sheets", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Sheets; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.TitleBar"]/*' />		
		[DispId(1130)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.TitleBar TitleBar
		{
			// Returns the control's TitleBar object; DisplayTitleBar is the separate flag.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("TitleBar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.TitleBar; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Toolbar"]/*' />		
		[DispId(1131)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual MSComctlLib.Toolbar Toolbar
		{
			// Typed with the MSComctlLib toolbar interface rather than an OWC10 type; read-only.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Toolbar", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Toolbar; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Value"]/*' />		
		[DispId(1132)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string Value
		{
			// Read-only string from the control, shown in the grid but not serialized.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Value", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Version"]/*' />		
		[DispId(1133)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string Version
		{
			// Read-only version string, separate from MajorVersion and MinorVersion.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Version", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Version; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ViewableRange"]/*' />		
		[DispId(1048)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual string ViewableRange
		{
			// Bindable string forwarded to the control; hidden from the grid.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ViewableRange", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ViewableRange; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ViewableRange", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.ViewableRange = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ViewOnlyMode"]/*' />		
		[DispId(1134)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ViewOnlyMode
		{
			// Read-only flag from the control; no setter is declared.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ViewOnlyMode", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.ViewOnlyMode; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Windows"]/*' />		
		[DispId(1135)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Windows Windows
		{
			// Returns the control's Windows collection.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Windows", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Windows; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Workbooks"]/*' />		
		[DispId(1136)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Workbooks Workbooks
		{
			// Returns the control's Workbooks collection.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Workbooks", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Workbooks; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Worksheets"]/*' />		
		[DispId(1137)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual OWC10.Worksheets Worksheets
		{
			// Returns the control's Worksheets collection.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Worksheets", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.Worksheets; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.XMLData"]/*' />		
		[DispId(1006)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual string XMLData
		{
			// Sheet content as XML text; set and read only at run time, since it is hidden and not
			// serialized.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("XMLData", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.XMLData; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("XMLData", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.XMLData = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.XMLURL"]/*' />		
		[DispId(1007)]
		[Bindable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string XMLURL
		{
			// Bindable location string forwarded to the control, parallel to CSVURL and HTMLURL.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("XMLURL", AxHost.ActiveXInvokeKind.PropertyGet); 
				}
				return ocx.XMLURL; 
			}			
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("XMLURL", AxHost.ActiveXInvokeKind.PropertySet); 
				}
				ocx.XMLURL = (string)value; 
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ViewChange"]/*' />		
		public event ISpreadsheetEventSink_ViewChangeEventHandler ViewChange;
	
		/// <summary>
		/// Called by the multicaster's ViewChange. The null test skips the call when no handler is
		/// subscribed, and sender is whatever the multicaster passes, which is this control.
		/// </summary>
		internal void RaiseOnViewChange(object sender, ISpreadsheetEventSink_ViewChangeEvent e)
		{
			if (ViewChange != null) ViewChange(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.StartEdit"]/*' />		
		public event ISpreadsheetEventSink_StartEditEventHandler StartEdit;
	
		/// <summary>
		/// Forwards the multicaster's StartEdit call to subscribers of StartEdit; nothing happens
		/// when none are attached.
		/// </summary>
		internal void RaiseOnStartEdit(object sender, ISpreadsheetEventSink_StartEditEvent e)
		{
			if (StartEdit != null) StartEdit(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SheetFollowHyperlink"]/*' />		
		public event ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler SheetFollowHyperlink;
	
		/// <summary>
		/// Invoked from the multicaster with an event object holding the followed hyperlink.
		/// </summary>
		internal void RaiseOnSheetFollowHyperlink(object sender, ISpreadsheetEventSink_SheetFollowHyperlinkEvent e)
		{
			if (SheetFollowHyperlink != null) SheetFollowHyperlink(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SheetDeactivate"]/*' />		
		public event ISpreadsheetEventSink_SheetDeactivateEventHandler SheetDeactivate;
	
		/// <summary>
		/// Raised with the deactivated worksheet inside the event object.
		/// </summary>
		internal void RaiseOnSheetDeactivate(object sender, ISpreadsheetEventSink_SheetDeactivateEvent e)
		{
			if (SheetDeactivate != null) SheetDeactivate(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SheetChange"]/*' />		
		public event ISpreadsheetEventSink_SheetChangeEventHandler SheetChange;
	
		/// <summary>
		/// The event object holds both the worksheet and the changed range.
		/// </summary>
		internal void RaiseOnSheetChange(object sender, ISpreadsheetEventSink_SheetChangeEvent e)
		{
			if (SheetChange != null) SheetChange(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SheetCalculate"]/*' />		
		public event ISpreadsheetEventSink_SheetCalculateEventHandler SheetCalculate;
	
		/// <summary>
		/// Raised after the multicaster receives SheetCalculate, carrying the worksheet.
		/// </summary>
		internal void RaiseOnSheetCalculate(object sender, ISpreadsheetEventSink_SheetCalculateEvent e)
		{
			if (SheetCalculate != null) SheetCalculate(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SheetActivate"]/*' />		
		public event ISpreadsheetEventSink_SheetActivateEventHandler SheetActivate;
	
		/// <summary>
		/// Carries the newly activated worksheet to subscribers.
		/// </summary>
		internal void RaiseOnSheetActivate(object sender, ISpreadsheetEventSink_SheetActivateEvent e)
		{
			if (SheetActivate != null) SheetActivate(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SelectionChanging"]/*' />		
		public event ISpreadsheetEventSink_SelectionChangingEventHandler SelectionChanging;
	
		/// <summary>
		/// Carries the target range, which the multicaster takes from the control's
		/// SelectionChanging call.
		/// </summary>
		internal void RaiseOnSelectionChanging(object sender, ISpreadsheetEventSink_SelectionChangingEvent e)
		{
			if (SelectionChanging != null) SelectionChanging(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.SelectionChange"]/*' />		
		public event System.EventHandler SelectionChange;
	
		/// <summary>
		/// Plain EventHandler: the multicaster passes EventArgs.Empty, so handlers read the new
		/// selection from Selection.
		/// </summary>
		internal void RaiseOnSelectionChange(object sender, System.EventArgs e)
		{
			if (SelectionChange != null) SelectionChange(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MouseWheelEvent"]/*' />		
		public event ISpreadsheetEventSink_MouseWheelEventHandler MouseWheelEvent;
	
		/// <summary>
		/// The Event suffix keeps this apart from the MouseWheel event inherited from Control; the
		/// args hold the page flag and count.
		/// </summary>
		internal void RaiseOnMouseWheelEvent(object sender, ISpreadsheetEventSink_MouseWheelEvent e)
		{
			if (MouseWheelEvent != null) MouseWheelEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MouseUpEvent"]/*' />		
		public event ISpreadsheetEventSink_MouseUpEventHandler MouseUpEvent;
	
		/// <summary>
		/// Named with an Event suffix so it does not clash with Control.MouseUp; the args hold
		/// button, shift, x and y.
		/// </summary>
		internal void RaiseOnMouseUpEvent(object sender, ISpreadsheetEventSink_MouseUpEvent e)
		{
			if (MouseUpEvent != null) MouseUpEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MouseOver"]/*' />		
		public event ISpreadsheetEventSink_MouseOverEventHandler MouseOver;
	
		/// <summary>
		/// The event object holds only the hit-test range from the control's MouseOver call.
		/// </summary>
		internal void RaiseOnMouseOver(object sender, ISpreadsheetEventSink_MouseOverEvent e)
		{
			if (MouseOver != null) MouseOver(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MouseOut"]/*' />		
		public event ISpreadsheetEventSink_MouseOutEventHandler MouseOut;
	
		/// <summary>
		/// The event object holds only the previous mouse-location range.
		/// </summary>
		internal void RaiseOnMouseOut(object sender, ISpreadsheetEventSink_MouseOutEvent e)
		{
			if (MouseOut != null) MouseOut(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.MouseDownEvent"]/*' />		
		public event ISpreadsheetEventSink_MouseDownEventHandler MouseDownEvent;
	
		/// <summary>
		/// Suffix avoids Control.MouseDown; the args hold button, shift, x and y as the control
		/// supplied them.
		/// </summary>
		internal void RaiseOnMouseDownEvent(object sender, ISpreadsheetEventSink_MouseDownEvent e)
		{
			if (MouseDownEvent != null) MouseDownEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.LoadCompleted"]/*' />		
		public event System.EventHandler LoadCompleted;
	
		/// <summary>
		/// Plain EventHandler raised with EventArgs.Empty.
		/// </summary>
		internal void RaiseOnLoadCompleted(object sender, System.EventArgs e)
		{
			if (LoadCompleted != null) LoadCompleted(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.KeyUpEvent"]/*' />		
		public event ISpreadsheetEventSink_KeyUpEventHandler KeyUpEvent;
	
		/// <summary>
		/// Suffix avoids Control.KeyUp; the args hold key code and shift state.
		/// </summary>
		internal void RaiseOnKeyUpEvent(object sender, ISpreadsheetEventSink_KeyUpEvent e)
		{
			if (KeyUpEvent != null) KeyUpEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.KeyPressEvent"]/*' />		
		public event ISpreadsheetEventSink_KeyPressEventHandler KeyPressEvent;
	
		/// <summary>
		/// Suffix avoids Control.KeyPress; the args hold the single character code the control
		/// passed.
		/// </summary>
		internal void RaiseOnKeyPressEvent(object sender, ISpreadsheetEventSink_KeyPressEvent e)
		{
			if (KeyPressEvent != null) KeyPressEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.KeyDownEvent"]/*' />		
		public event ISpreadsheetEventSink_KeyDownEventHandler KeyDownEvent;
	
		/// <summary>
		/// Suffix avoids Control.KeyDown; the args hold key code and shift state.
		/// </summary>
		internal void RaiseOnKeyDownEvent(object sender, ISpreadsheetEventSink_KeyDownEvent e)
		{
			if (KeyDownEvent != null) KeyDownEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Initialize"]/*' />		
		public event System.EventHandler Initialize;
	
		/// <summary>
		/// Plain EventHandler raised with EventArgs.Empty when the control calls Initialize on the
		/// sink.
		/// </summary>
		internal void RaiseOnInitialize(object sender, System.EventArgs e)
		{
			if (Initialize != null) Initialize(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.EndEdit"]/*' />		
		public event ISpreadsheetEventSink_EndEditEventHandler EndEdit;
	
		/// <summary>
		/// Forwards the multicaster's EndEdit call to subscribers of EndEdit.
		/// </summary>
		internal void RaiseOnEndEdit(object sender, ISpreadsheetEventSink_EndEditEvent e)
		{
			if (EndEdit != null) EndEdit(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DblClick"]/*' />		
		public event System.EventHandler DblClick;
	
		/// <summary>
		/// Plain EventHandler; the name differs from Control.DoubleClick, so no suffix is needed.
		/// </summary>
		internal void RaiseOnDblClick(object sender, System.EventArgs e)
		{
			if (DblClick != null) DblClick(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CommandExecute"]/*' />		
		public event ISpreadsheetEventSink_CommandExecuteEventHandler CommandExecute;
	
		/// <summary>
		/// The event object holds the command id only.
		/// </summary>
		internal void RaiseOnCommandExecute(object sender, ISpreadsheetEventSink_CommandExecuteEvent e)
		{
			if (CommandExecute != null) CommandExecute(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CommandBeforeExecute"]/*' />		
		public event ISpreadsheetEventSink_CommandBeforeExecuteEventHandler CommandBeforeExecute;
	
		/// <summary>
		/// The event object holds the command id and the Cancel wrapper the control passed in.
		/// </summary>
		internal void RaiseOnCommandBeforeExecute(object sender, ISpreadsheetEventSink_CommandBeforeExecuteEvent e)
		{
			if (CommandBeforeExecute != null) CommandBeforeExecute(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CommandTipText"]/*' />		
		public event ISpreadsheetEventSink_CommandTipTextEventHandler CommandTipText;
	
		/// <summary>
		/// The event object holds the command id and the TipText wrapper.
		/// </summary>
		internal void RaiseOnCommandTipText(object sender, ISpreadsheetEventSink_CommandTipTextEvent e)
		{
			if (CommandTipText != null) CommandTipText(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CommandChecked"]/*' />		
		public event ISpreadsheetEventSink_CommandCheckedEventHandler CommandChecked;
	
		/// <summary>
		/// The event object holds the command id and the Checked wrapper.
		/// </summary>
		internal void RaiseOnCommandChecked(object sender, ISpreadsheetEventSink_CommandCheckedEvent e)
		{
			if (CommandChecked != null) CommandChecked(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CommandEnabled"]/*' />		
		public event ISpreadsheetEventSink_CommandEnabledEventHandler CommandEnabled;
	
		/// <summary>
		/// The event object holds the command id and the Enabled wrapper.
		/// </summary>
		internal void RaiseOnCommandEnabled(object sender, ISpreadsheetEventSink_CommandEnabledEvent e)
		{
			if (CommandEnabled != null) CommandEnabled(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ClickEvent"]/*' />		
		public event System.EventHandler ClickEvent;
	
		/// <summary>
		/// Suffix avoids Control.Click; raised with EventArgs.Empty.
		/// </summary>
		internal void RaiseOnClickEvent(object sender, System.EventArgs e)
		{
			if (ClickEvent != null) ClickEvent(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BeforeKeyUp"]/*' />		
		public event ISpreadsheetEventSink_BeforeKeyUpEventHandler BeforeKeyUp;
	
		/// <summary>
		/// Args carry key code, shift state and the Cancel wrapper, in the order the control
		/// supplied them.
		/// </summary>
		internal void RaiseOnBeforeKeyUp(object sender, ISpreadsheetEventSink_BeforeKeyUpEvent e)
		{
			if (BeforeKeyUp != null) BeforeKeyUp(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BeforeKeyPress"]/*' />		
		public event ISpreadsheetEventSink_BeforeKeyPressEventHandler BeforeKeyPress;
	
		/// <summary>
		/// Args carry the character code and the Cancel wrapper.
		/// </summary>
		internal void RaiseOnBeforeKeyPress(object sender, ISpreadsheetEventSink_BeforeKeyPressEvent e)
		{
			if (BeforeKeyPress != null) BeforeKeyPress(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BeforeKeyDown"]/*' />		
		public event ISpreadsheetEventSink_BeforeKeyDownEventHandler BeforeKeyDown;
	
		/// <summary>
		/// Args carry key code, shift state and the Cancel wrapper.
		/// </summary>
		internal void RaiseOnBeforeKeyDown(object sender, ISpreadsheetEventSink_BeforeKeyDownEvent e)
		{
			if (BeforeKeyDown != null) BeforeKeyDown(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BeforeContextMenu"]/*' />		
		public event ISpreadsheetEventSink_BeforeContextMenuEventHandler BeforeContextMenu;
	
		/// <summary>
		/// Args carry x, y and the two menu wrappers.
		/// </summary>
		internal void RaiseOnBeforeContextMenu(object sender, ISpreadsheetEventSink_BeforeContextMenuEvent e)
		{
			if (BeforeContextMenu != null) BeforeContextMenu(sender, e);
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.get_Range"]/*' />
		public virtual OWC10.Range get_Range(object cell1, [Optional] object cell2)
		{
			// cell2 may be omitted; for an [Optional] object parameter with no default, the C#
			// compiler passes Type.Missing, which reaches the control as a missing argument.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Range", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.get_Range(cell1, cell2); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.get_International"]/*' />
		public virtual object get_International(object index)
		{
			// index is an object passed through unchanged; the result is also returned untyped.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_International", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.get_International(index); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.UpdatePropertyToolbox"]/*' />
		public virtual void UpdatePropertyToolbox()
		{
			// Method wrappers report MethodInvoke as the failure kind instead of PropertyGet or
			// PropertySet.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("UpdatePropertyToolbox", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.UpdatePropertyToolbox(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Undo"]/*' />
		public virtual void Undo()
		{
			// Forwards with no arguments; CanUndo can be read first, since this wrapper does not
			// check it.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Undo", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.Undo(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ShowHelp"]/*' />
		public virtual void ShowHelp(int topic)
		{
			// topic is passed to the control as it is; the wrapper does no range checking.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ShowHelp", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.ShowHelp(topic); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ShowContextMenu"]/*' />
		public virtual void ShowContextMenu(int x, int y, object menu)
		{
			// x, y and menu go to the control unchanged; menu is untyped here.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ShowContextMenu", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.ShowContextMenu(x, y, menu); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.ShowAbout"]/*' />
		public virtual void ShowAbout()
		{
			// Forwards with no arguments once a live control exists.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ShowAbout", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.ShowAbout(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Repaint"]/*' />
		public virtual void Repaint()
		{
			// Forwards with no arguments; ScreenUpdating is a separate property.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Repaint", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.Repaint(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CtlRefresh"]/*' />
		public virtual void CtlRefresh()
		{
			// Calls the control's Refresh; the Ctl prefix keeps it apart from Control.Refresh,
			// which AxHost inherits.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("CtlRefresh", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.Refresh(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.RectUnion"]/*' />
		public virtual OWC10.Range RectUnion(OWC10.Range range1, OWC10.Range range2)
		{
			// Both ranges go to the control, which builds the resulting Range; the wrapper only
			// forwards them.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("RectUnion", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.RectUnion(range1, range2); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.RectIntersect"]/*' />
		public virtual OWC10.Range RectIntersect(OWC10.Range range1, OWC10.Range range2)
		{
			// Same pass-through as RectUnion, returning the control's result directly.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("RectIntersect", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.RectIntersect(range1, range2); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.msDataSourceObject"]/*' />
		public virtual object msDataSourceObject(string bstr)
		{
			// bstr is forwarded unchanged and the result is returned untyped.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("msDataSourceObject", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.msDataSourceObject(bstr); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.LocateDataSource"]/*' />
		public virtual void LocateDataSource()
		{
			// Forwards with no arguments; it is unrelated to the cached axDataSource field.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LocateDataSource", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.LocateDataSource(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Export"]/*' />
		public virtual void Export([Optional] string filename, [Optional] OWC10.SheetExportActionEnum action, [Optional] OWC10.SheetExportFormat format)
		{
			// When arguments are omitted in C#, filename arrives as null and each enum as its zero
			// value, since [Optional] with no default gives default(T) for non-object types.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Export", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.Export(filename, action, format); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Evaluate"]/*' />
		public virtual object Evaluate(object expression)
		{
			// expression is forwarded as an object and the control's result is returned untyped.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Evaluate", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx.Evaluate(expression); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet._Evaluate"]/*' />
		public virtual object _Evaluate(object expression)
		{
			// Forwards to the control's separate _Evaluate method, not to Evaluate.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("_Evaluate", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			return ocx._Evaluate(expression); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.EndUndo"]/*' />
		public virtual void EndUndo([Optional] bool cancel)
		{
			// An omitted cancel arrives as false, because [Optional] bool defaults to
			// default(bool).
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EndUndo", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.EndUndo(cancel); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CalculateFull"]/*' />
		public virtual void CalculateFull()
		{
			// Forwards to CalculateFull, a separate control method from Calculate below.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("CalculateFull", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.CalculateFull(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.Calculate"]/*' />
		public virtual void Calculate()
		{
			// Forwards to the control's Calculate with no arguments.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Calculate", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.Calculate(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.BeginUndo"]/*' />
		public virtual void BeginUndo()
		{
			// Forwards with no arguments; the wrapper does not track whether a matching EndUndo
			// call follows.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("BeginUndo", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.BeginUndo(); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.AddIn"]/*' />
		public virtual void AddIn(object addIn)
		{
			// addIn is passed untyped to the control.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AddIn", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			ocx.AddIn(addIn); 
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.CreateSink"]/*' />
		protected override void CreateSink()
		{
			// Any exception from building the multicaster or making the connection is discarded,
			// and the control then raises none of the events declared above.
			try
			{
				// The multicaster needs this instance to reach the internal RaiseOn methods and to
				// pass it as sender.
				eventMulticaster = new AxSpreadsheetEventMulticaster(this);
				// Connects the multicaster to the control's ISpreadsheetEventSink connection
				// point, which requires ocx to be set already; any failure is caught below.
				cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, 
					typeof(OWC10.ISpreadsheetEventSink));
			} 
			catch (Exception) 
			{
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.DetachSink"]/*' />
		protected override void DetachSink()
		{
			// Ends the connection made in CreateSink so the control stops calling the multicaster.
			try
			{
				// If CreateSink never assigned cookie, this call throws and the catch swallows it.
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.AttachInterfaces"]/*' />
		protected override void AttachInterfaces()
		{
			// A failed cast is caught, which leaves ocx null; later members then throw
			// InvalidActiveXStateException instead of failing here.
			try
			{
				// GetOcx returns the underlying COM object, which is cast to the ISpreadsheet
				// interface the wrappers use.
				ocx = (OWC10.ISpreadsheet) GetOcx();
			} 
			catch (Exception) 
			{
			}
		}
		/// <include file='doc\AxSpreadsheet.uex' path='docs/doc[@for="AxSpreadsheet.OnInPlaceActive"]/*' />
		protected override void OnInPlaceActive()
		{
			// Base handling runs first, then the cached source is handed over; this covers a
			// DataSource assigned before the control existed or before PropsValid() was true.
			base.OnInPlaceActive();
			// A null cached source is not pushed, so the control keeps whatever source it already
			// holds.
			if (axDataSource!=null)
			{
				ocx.DataSource = axDataSource;
			}
		}
	}
}
