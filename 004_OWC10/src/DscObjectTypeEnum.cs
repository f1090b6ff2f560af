/*
 * Object kinds for COM; each member except dscobjUnknown is a distinct single bit, from 1 up to
 * 0x8000, and zero has no name.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A8A-1480-11D3-8549-00C04FAC67D7")]
	public enum DscObjectTypeEnum
	{
		dscobjDatamodel = 0x200,
		dscobjGroupingDef = 0x100,
		dscobjLookupRelationship = 0x80,
		dscobjPageField = 0x20,
		dscobjPageRelatedField = 0x400,
		dscobjPageRowsource = 0x10,
		dscobjParameterValue = 0x800,
		dscobjRecordsetDef = 8,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		dscobjSchemaDiagram = 0x8000,
		dscobjSchemaField = 2,
		dscobjSchemaParameter = 0x2000,
		dscobjSchemaProperty = 0x4000,
		dscobjSchemaRelatedField = 0x1000,
		dscobjSchemaRelationship = 4,
		dscobjSchemaRowsource = 1,
		dscobjSublistRelationship = 0x40,
		/// <summary>
		/// At -1 every bit is set, so a bitwise test against this member matches any kind.
		/// </summary>
		dscobjUnknown = -1
	}
}
