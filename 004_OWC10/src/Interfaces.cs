/*
 * Declares .NET views of COM chart interfaces so managed code can call the chart drawing surface,
 * chart fields, chart space, chart collection and data labels through runtime-callable wrappers.
 * Each interface is marked ComImport with a fixed Guid, so the runtime matches it to the native
 * interface by that identifier. Every member carries a DispId and InternalCall, so it has no
 * managed body and each call is forwarded to the COM object. The interfaces refer to each other
 * through their property types: a field's Parent is a ChDropZone, and a data label's Parent is its
 * ChDataLabels collection.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Drawing;
using System.Collections;
using Microsoft.Win32;
using msdatasrc;
using ADODB;
namespace OWC10
{
	/// <summary>
	/// The Guid is the identifier the runtime queries the COM object for, so changing it makes
	/// casts to ChChartDraw fail. No InterfaceType attribute is given, so the runtime treats the
	/// interface as dual. Member declaration order must therefore match the native vtable order,
	/// and inserting or reordering members shifts every later slot.
	/// </summary>
	[ComImport]
	[Guid("278585C3-D74B-4E30-ACEB-77D4777639E6")]
	[TypeLibType((short)4288)]
	public interface ChChartDraw
	{
		/// <summary>
		/// Each of these getters is marshaled as an interface pointer, so the caller receives a
		/// wrapper around the native interior, border, font or line object.
		/// </summary>
		[DispId(1610743808)]
		ChInterior Interior{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(1610743809)]
		ChBorder Border{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(1610743810)]
		ChFont Font{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(1610743811)]
		ChLine Line{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(1610743812)]
		ChartDrawModesEnum DrawType{[MethodImpl(MethodImplOptions.InternalCall)]get;}
		[DispId(1610743813)]
		int hDC{[MethodImpl(MethodImplOptions.InternalCall)][TypeLibFunc((short)64)]get;}
		[DispId(1610743814)]
		[MethodImpl(MethodImplOptions.InternalCall)]void BeginObject([In]int id);
		[DispId(1610743815)]
		[MethodImpl(MethodImplOptions.InternalCall)]void EndObject();
		[DispId(1610743816)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawLine([In]int x0, [In]int y0, [In]int x1, [In]int y1);
		[DispId(1610743817)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawRectangle([In]int Left, [In]int Top, [In]int Right, [In]int Bottom);
		[DispId(1610743818)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawEllipse([In]int Left, [In]int Top, [In]int Right, [In]int Bottom);
		[DispId(1610743819)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawText([In, MarshalAs(UnmanagedType.BStr)]string bstrText, [In]int Left, [In]int Top);
		/// <summary>
		/// Both coordinate sets are marshaled as VARIANTs (UnmanagedType.Struct on object). The
		/// runtime converts whatever managed value is passed, such as an array, into a VARIANT
		/// before the call.
		/// </summary>
		[DispId(1610743820)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawPolyLine([In, MarshalAs(UnmanagedType.Struct)]object xValues, [In, MarshalAs(UnmanagedType.Struct)]object yValues);
		[DispId(1610743821)]
		[MethodImpl(MethodImplOptions.InternalCall)]void DrawPolygon([In, MarshalAs(UnmanagedType.Struct)]object xValues, [In, MarshalAs(UnmanagedType.Struct)]object yValues);
		/// <summary>
		/// TextWidth and TextHeight return a VARIANT unwrapped into object, so callers must cast or
		/// convert the result to a number themselves.
		/// </summary>
		[DispId(1610743822)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object TextWidth([In, MarshalAs(UnmanagedType.BStr)]string Text);
		[DispId(1610743823)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object TextHeight([In, MarshalAs(UnmanagedType.BStr)]string Text);
	}


	/// <summary>
	/// PivotObject comes back late-bound through IDispatch, and Parent links back to the ChDropZone
	/// that holds this field. Top, Left, Bottom and Right are read-only int bounds, and ObjectType
	/// reports the field as a ChartSelectionsEnum value.
	/// </summary>
	[ComImport]
	[Guid("D7842C36-6BEC-11D3-A18A-00C04F612970")]
	[TypeLibType((short)4288)]
	public interface ChChartField
	{
		[DispId(1610743808)]
		object PivotObject{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)]get;}
		[DispId(5201)]
		ChDropZone Parent{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(5036)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Select();
		[DispId(1610743811)]
		int Top{[MethodImpl(MethodImplOptions.InternalCall)]get;}// dispid=1610743811;
		[DispId(1610743812)]
		int Left{[MethodImpl(MethodImplOptions.InternalCall)]get;}// dispid=1610743812;
		[DispId(1610743813)]
		int Bottom{[MethodImpl(MethodImplOptions.InternalCall)]get;}// dispid=1610743813;
		[DispId(1610743814)]
		int Right{[MethodImpl(MethodImplOptions.InternalCall)]get;}// dispid=1610743814;
		[DispId(1610743815)]
		ChartSelectionsEnum ObjectType{[MethodImpl(MethodImplOptions.InternalCall)]get;}// dispid=1610743815;
	}

	/// <summary>
	/// This collection has no IEnumerable base, so callers loop with Count and the int indexer
	/// rather than with foreach.
	/// </summary>
	[ComImport]
	[TypeLibType((short)4288)]
	[Guid("BB4C16FA-6BEC-11D3-A18A-00C04F612970")]
	public interface ChChartFields
	{
		/// <summary>
		/// DispId 0 makes the indexer the default member, so late-bound callers reach it without
		/// naming it.
		/// </summary>
		[DispId(0)]
		ChChartField this[[In]int Index]{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(1610743809)]
		int Count{[MethodImpl(MethodImplOptions.InternalCall)]get;}
		[DispId(5201)]
		ChDropZone Parent{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
	}



	/// <summary>
	/// Declares only methods and no properties. Data is bound through let_DataSource, SetData or
	/// SetSpreadsheetData, and images come out through ExportPicture or GetPicture. Like every
	/// interface here, member order must stay as declared for the vtable slots to line up.
	/// </summary>
	[ComImport]
	[Guid("F5B39A82-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType((short)4288)]
	public interface ChChartSpace
	{	
		/// <summary>
		/// SpecialName together with the let_ name is the form used for a property setter. No
		/// DataSource property is declared here, so managed callers invoke let_DataSource directly
		/// as a method.
		/// </summary>
		[SpecialName]
		[TypeLibFunc((short)4)]
		[DispId(5020)]
		[MethodImpl(MethodImplOptions.InternalCall)]void let_DataSource([In, MarshalAs(UnmanagedType.Interface)]msdatasrc.DataSource ppidatasource);// , DispId = 5020
		[TypeLibFunc((short)64)]
		[DispId(5019)]
		[MethodImpl(MethodImplOptions.InternalCall)]void BuildLitChart();
		[DispId(5018)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Load([In, MarshalAs(UnmanagedType.BStr)]string Filename);// DispId = 5018
		[DispId(5012)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Clear();
		[DispId(5034)]
		[MethodImpl(MethodImplOptions.InternalCall)]void ShowHelp([In]int iTopic);// DispId = 5034,
		/// <summary>
		/// The C# defaults apply only to arguments the caller omits. Omitting all four passes
		/// "chart.gif", "gif", -1 and -1, and the native method decides what those values mean.
		/// </summary>
		[DispId(5035)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ExportPicture(
			[In, MarshalAs(UnmanagedType.BStr)]string Filename = "chart.gif",
			[In, MarshalAs(UnmanagedType.BStr)]string FilterName = "gif",
			[In]int Width = -1, 
			[In]int Height = -1);
		[DispId(5014)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Refresh();
		[DispId(5036)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Select();
		[DispId(5037)]
		[MethodImpl(MethodImplOptions.InternalCall)]void BeginUndo();
		[DispId(5038)]
		[MethodImpl(MethodImplOptions.InternalCall)]void EndUndo();
		[DispId(5039)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Undo();
		[DispId(5025)]
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)]
		object RangeFromPoint([In]int x, [In]int y);
		/// <summary>
		/// DataReference is marked Optional and marshaled as a VARIANT, so it may be left out.
		/// Dimension and DataSourceIndex must always be supplied.
		/// </summary>
		[DispId(5047)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetData(
			[In]ChartDimensionsEnum Dimension, 
			[In]int DataSourceIndex, 
			[In, Optional, MarshalAs(UnmanagedType.Struct)]object DataReference);
		[DispId(5054)]
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
		ChDropZone DropZones([In]ChartDropZonesEnum dz);

		[TypeLibFunc((short)65)]
		[DispId(5059)]
		[MethodImpl(MethodImplOptions.InternalCall)]void FieldListAddTo([In, MarshalAs(UnmanagedType.IUnknown)]object punk, int lPos);
		[TypeLibFunc((short)64)]
		[DispId(5073)]
		[MethodImpl(MethodImplOptions.InternalCall)]void LocateDataSource();
		[DispId(5074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ShowContextMenu(
			[In]int x, 
			[In]int y, 
			[In, MarshalAs(UnmanagedType.Struct)]object Menu);
		/// <summary>
		/// Unlike ExportPicture, GetPicture takes no file name and returns the image as a VARIANT
		/// wrapped in object. Omitted arguments become "gif", -1 and -1.
		/// </summary>
		[DispId(5075)]
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
		object GetPicture(
			[In, MarshalAs(UnmanagedType.BStr)]
			string FilterName = "gif", 
			[In]int Width = -1, 
			[In]int Height = -1);
		/// <summary>
		/// DataReference crosses as a BSTR, and SeriesByRows is false when omitted.
		/// </summary>
		[DispId(1610743916)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetSpreadsheetData(
			[In, MarshalAs(UnmanagedType.BStr)]string DataReference, 
			[In]bool SeriesByRows = false);
		[DispId(5077)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Repaint();
		[TypeLibFunc((short)1)]
		[DispId(1610743923)]
		[MethodImpl(MethodImplOptions.InternalCall)]int GetDataSourceIndex([In]ChartDimensionsEnum Dimension);
		[TypeLibFunc((short)64)]
		[DispId(1610743926)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ClearUndo();
		[TypeLibFunc((short)1)]
		[DispId(1610743931)]
		[MethodImpl(MethodImplOptions.InternalCall)]void OkToBindToControlByName();
	}

	/// <summary>
	/// Adds IEnumerable to the COM collection so foreach works through the redeclared
	/// GetEnumerator, alongside Count and the indexer.
	/// </summary>
	[ComImport]
	[Guid("F5B39AE4-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType((short)4288)]
	public interface ChCharts : IEnumerable
	{
		[DispId(1610743808)]
		int Count{[MethodImpl(MethodImplOptions.InternalCall)]get;}
		[DispId(5201)]
		object Parent{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)]get;}
		/// <summary>
		/// DispId -4 is the standard COM identifier for an enumerator member. The custom marshaler
		/// turns the native IEnumVARIANT into a managed IEnumerator. The new keyword hides
		/// IEnumerable.GetEnumerator, so calls made through ChCharts use this marshaled version.
		/// </summary>
		[TypeLibFunc((short)1)]
		[DispId(-4)]
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// Index is -1 when omitted, and the native Add decides what that position means.
		/// </summary>
		[DispId(1610743811)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		ChChart Add([In]int Index = -1);// , DispId = 1610743811
		/// <summary>
		/// Delete and the indexer take Index as a VARIANT, so the managed argument's type, and not
		/// only its value, reaches the native object.
		/// </summary>
		[DispId(5202)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Delete(
			[In, MarshalAs(UnmanagedType.Struct)]object Index);
		[DispId(0)]
		ChChart this[
			[In, MarshalAs(UnmanagedType.Struct)]object Index]{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
			get;}// , DispId = 0
		}

	/// <summary>
	/// Font, Interior and Border return attribute interfaces for one data label. Visible is the
	/// only writable member, and Top, Left, Bottom and Right are read-only int bounds.
	/// </summary>
	[ComImport]
	[Guid("F5B39AE8-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType((short)4288)]
	public interface ChDataLabel
	{
		[DispId(5200)]
		ChFont Font{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(5007)]
		ChInterior Interior{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[DispId(5004)]
		ChBorder Border{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		/// <summary>
		/// The setter's value parameter is marked In, so it is passed to the native object and not
		/// read back.
		/// </summary>
		[DispId(1610743811)]
		bool Visible{
			[MethodImpl(MethodImplOptions.InternalCall)]get;
			[MethodImpl(MethodImplOptions.InternalCall)][param: In]set;}// , DispId = 1610743811; 
		[DispId(1610743813)]
		int Top{[MethodImpl(MethodImplOptions.InternalCall)]get;}// , DispId = 1610743813
		[DispId(1610743814)]
		int Left{[MethodImpl(MethodImplOptions.InternalCall)]get;}// , DispId = 1610743814
		[DispId(1610743815)]
		int Bottom{[MethodImpl(MethodImplOptions.InternalCall)]get;}// , DispId = 1610743815
		[DispId(1610743816)]
		int Right{[MethodImpl(MethodImplOptions.InternalCall)]get;}// , DispId = 1610743816
		[DispId(5036)]
		[MethodImpl(MethodImplOptions.InternalCall)]void Select();
		[DispId(5201)]
		ChDataLabels Parent{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}// , DispId = 5201
		[DispId(5204)]
		int Index{[MethodImpl(MethodImplOptions.InternalCall)]get;}// , DispId = 5204
		[DispId(1610743820)]
		ChartSelectionsEnum ObjectType{[MethodImpl(MethodImplOptions.InternalCall)]get;}//, DispId = 1610743820
		}
}
