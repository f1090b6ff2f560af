/*
 * Declares COM interop interfaces and one flag enum through which managed code reaches a
 * spreadsheet and chart component's objects by dispatch ID. No member has a managed body: each is
 * an InternalCall that the runtime forwards to the underlying COM object, matched by its DispId
 * and shaped by its marshaling attributes. The objects link by returning one another; for example,
 * an AutoFilter hands out its Spreadsheet, Worksheet, Range and Filters, and a Border's Parent is
 * a Range. The four collection interfaces share one shape: Count, an indexer at DispId 0 and an
 * enumerator at DispId -4, so they can be used in foreach.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace OWC10
{

	/// <summary>
	/// The object is held through a single read-write IDispatch property, so callers get it back as
	/// a late-bound object rather than a typed interface.
	/// </summary>
	[ComImport]
	[GuidAttribute("A809B678-545A-11D3-BE86-0050041DB15A")]
	[TypeLibTypeAttribute((short)4304)]
	public interface ActiveObject
	{
		[DispId(1610743808)]
		object ActiveObject {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)] [return : MarshalAs(UnmanagedType.IDispatch)] get;[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)] [param : In, MarshalAs(UnmanagedType.IDispatch)] set;}
	}

	/// <summary>
	/// Every member is a distinct single bit, so values can be OR'd together; ssCoerceNum |
	/// ssCoerceStr gives 3, and a test such as (v &amp; ssCoerceBool) != 0 checks one bit.
	/// </summary>
	[GuidAttribute("3AAEB386-EB34-4FA8-82BB-14093A01E5C8")]
	public enum AddinClientTypeEnum : int
	{
		ssCoerceNum = 1,
		ssCoerceStr = 2,
		ssCoerceBool = 4,
		ssCoerceErr = 16,
		ssCoerceMulti = 64,
		/// <summary>
		/// 2048 is bit 11, well clear of the lower bits, so it never overlaps the other members
		/// when combined.
		/// </summary>
		ssCoerceInt = 2048,
	}

	[ComImport]
	[GuidAttribute("F5B39AF9-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibTypeAttribute((short)4288)]
	public interface AllGroupingDefs : IEnumerable
	{
		[DispId(1)]
		int Count {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1)] get;}
		/// <summary>
		/// DispId 0 makes this the default member, and the index is passed as a VARIANT, so the COM
		/// side decides which index types it accepts.
		/// </summary>
		[DispId(0)]
		GroupingDef this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		/// <summary>
		/// The new modifier hides IEnumerable.GetEnumerator so the call goes to the COM _NewEnum
		/// slot at DispId -4; the custom marshaler wraps the returned IEnumVARIANT as an
		/// IEnumerator.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(-4)] [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
	}

	[ComImport]
	[GuidAttribute("F5B39B45-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibTypeAttribute((short)4288)]
	public interface AllPageFields : IEnumerable
	{
		[DispId(1)]
		int Count {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1)] get;}
		/// <summary>
		/// As in AllGroupingDefs, the VARIANT index lets one indexer serve several kinds of key.
		/// </summary>
		[DispId(0)]
		PageField this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(-4)] [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
	}

	[ComImport]
	[GuidAttribute("F5B39B0E-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibTypeAttribute((short)4288)]
	public interface AutoFilter
	{
		[DispId(1610743808)]
		Spreadsheet Application {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[DispId(1610743809)]
		Filters Filters {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743809)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[DispId(1610743810)]
		Worksheet Parent {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743810)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[DispId(1610743811)]
		Range Range {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743811)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		/// <summary>
		/// Apply takes no arguments and returns nothing, so any effect shows up only through the
		/// objects reached from this one, such as Filters and Range.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743812)]
		void Apply();
	}

	[ComImport]
	[TypeLibTypeAttribute((short)4304)]
	[GuidAttribute("99049AFE-271D-4568-95D8-3BC879AA73E3")]
	public interface AutoFitObject
	{
		/// <summary>
		/// AutoFit applies a size, while BestWidth and BestHeight only report one as int.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)]
		void AutoFit();
		[DispId(1610743809)]
		int BestWidth {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743809)] get;}
		[DispId(1610743810)]
		int BestHeight {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743810)] get;}
	}

	[ComImport]
	[GuidAttribute("6F5A7618-0AC7-4DED-9A6B-A3547FD7B7BB")]
	[TypeLibTypeAttribute((short)4288)]
	public interface Border
	{
		[DispId(1610743808)]
		Spreadsheet Application {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		/// <summary>
		/// Getter and setter share DispId 1610743809 and are marked SpecialName, so under IDispatch
		/// they act as one Color property. The getter returns a VARIANT, and the setter takes it by
		/// ref.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743809)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_Color();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743809)]
		void set_Color([In] [MarshalAs(UnmanagedType.Struct)] ref object Color);
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743811)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_ColorIndex();
		/// <summary>
		/// The setter takes a plain int, but the getter returns object, so reading ColorIndex back
		/// needs a cast or conversion.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743811)]
		void set_ColorIndex([In] int ColorIndex);
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743813)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_LineStyle();
		/// <summary>
		/// LineStyle is written as an XlLineStyle value but read back as an untyped VARIANT.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743813)]
		void set_LineStyle([In] XlLineStyle LineStyle);
		[DispId(1610743815)]
		Range Parent {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743815)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743816)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_Weight();
		/// <summary>
		/// Weight follows the same split: it is written as an XlBorderWeight and read back as
		/// object.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743816)]
		void set_Weight([In] XlBorderWeight LineWeight);
	}

	[ComImport]
	[GuidAttribute("F5B39A7D-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibTypeAttribute((short)4288)]
	public interface Borders : IEnumerable
	{
		/// <summary>
		/// Placed first and tagged with TypeLibFunc, but marshaled the same way as the other
		/// collection enumerators, so foreach over Borders yields its items.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(-4)] [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		[DispId(1610743809)]
		Spreadsheet Application {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743809)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743810)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_Color();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743810)]
		void set_Color([In] [MarshalAs(UnmanagedType.Struct)] ref object Color);
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743812)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_ColorIndex();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743812)]
		void set_ColorIndex([In] int ColorIndex);
		[DispId(1610743814)]
		int Count {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743814)] get;}
		/// <summary>
		/// Unlike the other collections, the indexer is typed by the XlBordersIndex enum, so only
		/// that enum's values can be passed from managed code.
		/// </summary>
		[DispId(0)]
		Border this[[In] XlBordersIndex Index] {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743816)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_LineStyle();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743816)]
		void set_LineStyle([In] XlLineStyle LineStyle);
		[DispId(1610743818)]
		Range Parent {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743818)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		/// <summary>
		/// Value's setter takes the same XlLineStyle type as LineStyle and returns a VARIANT from
		/// the getter, so the two are read and written the same way.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743819)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_Value();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743819)]
		void set_Value([In] XlLineStyle LineStyle);
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743821)] [return : MarshalAs(UnmanagedType.Struct)]
		object get_Weight();
		[MethodImplAttribute(MethodImplOptions.InternalCall), SpecialName, DispId(1610743821)]
		void set_Weight([In] XlBorderWeight LineWeight);
	}

	/// <summary>
	/// DefaultMemberAttribute and DispId 0 both point at Value, so late-bound callers that use the
	/// object without naming a member reach Value.
	/// </summary>
	[ComImport]
	[TypeLibTypeAttribute((short)4288)]
	[DefaultMemberAttribute("Value")]
	[GuidAttribute("0B817E8E-5A5A-11D3-BE88-0050041DB15A")]
	public interface ByRef
	{
		/// <summary>
		/// Value is marshaled as a VARIANT in both directions, so it can carry any type that fits
		/// in one.
		/// </summary>
		[DispId(0)]
		object Value {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [return : MarshalAs(UnmanagedType.Struct)] get;[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [param : In, MarshalAs(UnmanagedType.Struct)] set;}
	}

	[ComImport]
	[GuidAttribute("F5B39AE6-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibTypeAttribute((short)4288)]
	public interface ChAxes : IEnumerable
	{
		[DispId(1610743808)]
		int Count {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743808)] get;}
		/// <summary>
		/// Parent has an explicit DispId of 5201, and Delete uses 5202.
		/// </summary>
		[DispId(5201)]
		ChChart Parent {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(5201)] [return : MarshalAs(UnmanagedType.Interface)] get;}
		[MethodImplAttribute(MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(-4)] [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// Add takes a ChScaling and returns the new ChAxis, which then appears in Count and can be
		/// reached through the indexer.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(1610743811)] [return : MarshalAs(UnmanagedType.Interface)]
		ChAxis Add([In] [MarshalAs(UnmanagedType.Interface)] ChScaling Scaling);
		/// <summary>
		/// Delete takes the same kind of VARIANT index as the indexer, so one key can be used both
		/// to look up an axis and to remove it.
		/// </summary>
		[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(5202)]
		void Delete([In] [MarshalAs(UnmanagedType.Struct)] object Index);
		[DispId(0)]
		ChAxis this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] {[MethodImplAttribute(MethodImplOptions.InternalCall), DispId(0)] [return : MarshalAs(UnmanagedType.Interface)] get;}
	}

}
