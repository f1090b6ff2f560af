/*
 * Declares managed views of COM dual interfaces for row sources, their fields and the
 * relationships between them, so .NET code can call the COM objects through runtime callable
 * wrappers. A PageRowsource exposes its fields as a PageFields collection, and each PageField
 * points back to a PageRowsource. A PageRelationship links a many-side and a one-side
 * PageRowsource through a PageRelatedFields collection of PageField pairs. Nothing here holds
 * state: every accessor and method is InternalCall and dispatches to the COM object. Each
 * collection offers Count, a DispId 0 indexer and a DISPID_NEWENUM enumerator for foreach.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;
using ADODB;

namespace OWC10
{
	/// <summary>
	/// PageRelationship interface
	/// </summary>
	[ComImport]
	[Guid("F5B39A6B-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[DefaultMember("Name")]
	public interface PageRelationship
	{
		//  Methods and properties:

		[DispId(0)]
		string Name
		{
			// The string crosses the COM boundary as a BSTR. DispId 0 on both the property and its
			// getter makes Name the value member, matching the DefaultMember attribute on the
			// interface.
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}

		/// <summary>
		/// Only a getter is declared, so the relationship kind cannot be assigned through this
		/// interface; the enum travels as its underlying integer.
		/// </summary>
		[DispId(1)]
		DscPageRelTypeEnum Type
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// JoinType is the only writable property of PageRelationship; getter and setter share
		/// DispId 2 so late-bound callers reach the same property.
		/// </summary>
		[DispId(2)]
		DscJoinTypeEnum JoinType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2)]
			set;
		}

		/// <summary>
		/// ManySide and OneSide each return the PageRowsource at one end, marshalled as an
		/// interface pointer that the runtime wraps in a managed object.
		/// </summary>
		[DispId(3)]
		PageRowsource ManySide
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]
			get;
		}

		[DispId(4)]
		PageRowsource OneSide
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			get;
		}

		/// <summary>
		/// Each PageRelatedField in this collection pairs a PageField on the many side with one on
		/// the one side.
		/// </summary>
		[DispId(5)]
		PageRelatedFields PageRelatedFields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]
			get;
		}

		/// <summary>
		/// Flag 64 is TypeLibFuncFlags.FHidden, so Delete is hidden from type browsers but still
		/// callable from C#.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)64)]
		[DispId(6)]
		void Delete();
	}

	/// <summary>
	/// PageRelatedField interface
	/// </summary>
	[ComImport]
	[Guid("F5B39A70-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[DefaultMember("ManySide")]
	public interface PageRelatedField
	{
		//  Methods and properties:

		[DispId(0)]
		PageField ManySide
		{
			// ManySide is DispId 0 and so is the default member named on the interface.
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}

		[DispId(1)]
		PageField OneSide
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}
	}

	/// <summary>
	/// PageRelatedFields interface
	/// </summary>
	[ComImport]
	[Guid("F5B39A6F-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface PageRelatedFields : IEnumerable
	{
		//  Methods and properties:

		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// Index is marshalled as a VARIANT (UnmanagedType.Struct), so the caller may pass an int,
		/// a string or another boxed value. The COM object decides how it is resolved, including
		/// whether numeric positions start at 0 or 1.
		/// </summary>
		[DispId(0)]
		PageRelatedField this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}

		/// <summary>
		/// DispId -4 is DISPID_NEWENUM. The custom marshaler turns the IEnumVARIANT returned by the
		/// COM object into an IEnumerator, and the new modifier hides IEnumerable.GetEnumerator so
		/// foreach over this type uses it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new System.Collections.IEnumerator GetEnumerator();
	}

	/// <summary>
	/// PageRowsource interface
	/// </summary>
	[ComImport]
	[Guid("F5B39A9F-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[DefaultMember("Name")]
	public interface PageRowsource
	{
		//  Methods and properties:

		[DispId(0)]
		string Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}

		/// <summary>
		/// Source is the only settable property of PageRowsource; the setter's param attribute
		/// marshals the assigned string as a BSTR.
		/// </summary>
		[DispId(1)]
		string Source
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(2)]
		RecordsetDef RecordsetDef
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2)]
			get;
		}

		/// <summary>
		/// PageField.PageRowsource leads from each field in this collection back to a row source.
		/// </summary>
		[DispId(3)]
		PageFields PageFields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]
			get;
		}

		[DispId(4)]
		LookupRelationships LookupRelationships
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			get;
		}

		/// <summary>
		/// Promote is hidden (flag 64) and returns a RecordsetDef interface; what it changes is
		/// decided by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[TypeLibFunc((short)64)]
		[return: MarshalAs(UnmanagedType.Interface)]
		RecordsetDef Promote();

		/// <summary>
		/// The bool return has no MarshalAs, so default COM interface marshalling applies, which is
		/// VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)64)]
		[DispId(6)]
		bool IsBound();

		[DispId(7)]
		[TypeLibFunc((short)64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();
	}

	/// <summary>
	/// PageRowsources interface
	/// </summary>
	[ComImport]
	[Guid("F5B39AA5-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface PageRowsources : IEnumerable
	{
		//  Methods and properties:

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// GetEnumerator is declared ahead of Count and the indexer here. In a dual ComImport
		/// interface the declaration order fixes the vtable slots, so don't reorder members to
		/// match the other collections.
		/// </summary>
		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// This is the same VARIANT-index default member as in PageRelatedFields, here yielding a
		/// PageRowsource.
		/// </summary>
		[DispId(0)]
		PageRowsource this [[In, MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}
	}

	/// <summary>
	/// PageField interface
	/// </summary>
	[ComImport]
	[Guid("F5B39AC7-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[DefaultMember("Name")]
	public interface PageField
	{
		//  Methods and properties:

		[DispId(0)]
		string Name
		{
			// Unlike Name on PageRelationship and PageRowsource, this Name has a setter.
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// FieldType has only a getter, while PageFields.Add takes a FieldType argument.
		/// </summary>
		[DispId(1)]
		DscFieldTypeEnum FieldType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// DataType uses ADODB's DataTypeEnum, which is why the file imports ADODB; the getter is
		/// hidden (flag 64).
		/// </summary>
		[DispId(2)]
		DataTypeEnum DataType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc((short)64)]
			[DispId(2)]
			get;
		}

		[DispId(3)]
		int Length
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc((short)64)]
			[DispId(3)]
			get;
		}

		/// <summary>
		/// IsBound and Delete carry DispIds 13 and 14 but are declared after Length (DispId 3). The
		/// declaration order, not the DispId, sets their vtable slot for early-bound calls, so keep
		/// this order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		[TypeLibFunc((short)64)]
		bool IsBound();

		[DispId(14)]
		[TypeLibFunc((short)64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();

		/// <summary>
		/// TotalType, GroupOn, GroupInterval and Location are read/write, and each setter takes its
		/// value as [param: In].
		/// </summary>
		[DispId(4)]
		DscTotalTypeEnum TotalType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			[param: In]
			set;
		}

		[DispId(5)]
		DscGroupOnEnum GroupOn
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]
			[param: In]
			set;
		}

		[DispId(6)]
		double GroupInterval
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(6)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(6)]
			[param: In]
			set;
		}

		/// <summary>
		/// Flag 65 is FHidden plus FRestricted, so ValidateTotalType, DefaultName and
		/// DefaultCaption are hidden and restricted from macro callers. The argument uses the same
		/// DscTotalTypeEnum as the TotalType property.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(15)]
		[TypeLibFunc((short)65)]
		void ValidateTotalType([In] DscTotalTypeEnum TotalType);

		/// <summary>
		/// The returned BSTR is converted to a managed string by the runtime marshaler.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)65)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(16)]
		string DefaultName();

		/// <summary>
		/// The space in "UnmanagedType. BStr" is legal member access and changes nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(17)]
		[return: MarshalAs(UnmanagedType. BStr)]
		[TypeLibFunc((short)65)]
		string DefaultCaption();

		[DispId(7)]
		PageRowsource PageRowsource
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(7)]
			get;
		}

		[DispId(8)]
		RecordsetDef RecordsetDef
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(8)]
			get;
		}

		/// <summary>
		/// The destination is passed as a BSTR and Index as an optional VARIANT. Omitting Index
		/// from C# sends Type.Missing, and the COM object picks the position.
		/// </summary>
		[TypeLibFunc((short)64)]
		[DispId(9)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GroupingDef MoveGrouping([In, MarshalAs(UnmanagedType.BStr)] string GroupingDefDest, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Index);

		[DispId(10)]
		DscLocationEnum Location
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(10)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(10)]
			[param: In]
			set;
		}

		/// <summary>
		/// This Source is DispId 11 and is separate from PageRowsource.Source (DispId 1), because
		/// DispIds are scoped to each interface.
		/// </summary>
		[DispId(11)]
		string Source
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(11)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(11)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// The SchemaField getter is hidden (flag 64).
		/// </summary>
		[DispId(12)]
		SchemaField SchemaField
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc((short)64)]
			[DispId(12)]
			get;
		}
	}

	/// <summary>
	/// PageFields interface
	/// </summary>
	[ComImport]
	[Guid("F5B39AB1-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface PageFields : IEnumerable
	{
		//  Methods and properties:

		[DispId(0)]
		PageField this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			get;
		}

		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// Delete takes the same VARIANT Index form as the indexer.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Delete([In, MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// Only Source is required. FieldType, Name and Index are optional VARIANTs that become
		/// Type.Missing when omitted, and an omitted TotalType becomes dscNone through
		/// DefaultParameterValue. For example, Add(src) sends src, missing, missing, dscNone,
		/// missing.
		/// </summary>
		[DispId(4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PageField Add([In, MarshalAs(UnmanagedType.Struct)] object Source, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FieldType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Name, [In, Optional, DefaultParameterValue(DscTotalTypeEnum.dscNone)] DscTotalTypeEnum TotalType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// AddBroken has the same parameters and defaults as Add, but its own DispId 5, and it is
		/// hidden (flag 64).
		/// </summary>
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)64)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PageField AddBroken([In, MarshalAs(UnmanagedType.Struct)] object Source, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FieldType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Name, [In, Optional, DefaultParameterValue(DscTotalTypeEnum.dscNone)] DscTotalTypeEnum TotalType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// This is the same DISPID_NEWENUM enumerator and custom marshaler as the other
		/// collections.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new System.Collections.IEnumerator GetEnumerator();
	}
}
