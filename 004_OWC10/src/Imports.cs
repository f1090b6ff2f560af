/*
 * Declares managed bindings for a COM pivot-table object model. The enumerations carry integer
 * codes that cross the COM boundary unchanged. The ComImport interfaces have no managed bodies, so
 * every member call is forwarded to the underlying COM object. A PivotFieldSet exposes its
 * PivotFields and PivotMembers, can add calculated or custom-group fields, and hands out a
 * PivotFilterUpdate for editing member filter states, while a PivotFilterAxis holds PivotFieldSets
 * and inserts or removes them. Collections are indexed through a VARIANT argument at DispId 0 and
 * walked with foreach through DispId -4, with strings marshaled as BSTRs and object parameters as
 * VARIANTs.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Collections;
    using System.Reflection;
    using System.Security;
    using stdole;
    
    /// <summary>
    /// Codes go to the COM side as plain integers, so each value must stay exactly as declared; 1
    /// and 2 have no name here, so casting either yields an unnamed value.
    /// </summary>
    public enum PivotFieldFilterFunctionEnum
    {
        plFilterFunctionNone = 0x00000000,
        plFilterFunctionTopCount = 0x00000003,
        plFilterFunctionBottomCount = 0x00000004,
        plFilterFunctionTopPercent = 0x00000005,
        plFilterFunctionBottomPercent = 0x00000006,
        plFilterFunctionTopSum = 0x00000007,
        plFilterFunctionBottomSum = 0x00000008,
    }

    /// <summary>
    /// Values run consecutively from 0 through 10 (0x0a), so inserting a member in the middle would
    /// shift every later code the COM side expects.
    /// </summary>
    public enum PivotFieldGroupOnEnum
    {
        plGroupOnEachValue = 0x00000000,
        plGroupOnPrefixChars = 0x00000001,
        plGroupOnYears = 0x00000002,
        plGroupOnQtrs = 0x00000003,
        plGroupOnMonths = 0x00000004,
        plGroupOnWeeks = 0x00000005,
        plGroupOnDays = 0x00000006,
        plGroupOnHours = 0x00000007,
        plGroupOnMinutes = 0x00000008,
        plGroupOnSeconds = 0x00000009,
        plGroupOnInterval = 0x0000000a,
    }

    /// <summary>
    /// The interface is dual and not marked InterfaceIsIDispatch, so the runtime binds early-bound
    /// calls by vtable slot in declaration order. Reordering, adding or removing members here would
    /// call the wrong slot; the DispIds matter only to late-bound callers.
    /// </summary>
    [ComImport]
    [Guid("F5B39AAE-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFieldSet
    {
        /// <summary>
        /// Getter and setter share DispId 6023, as a COM property get and put pair does, and the
        /// string is marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(6023)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(6023)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(6023)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1610743810)]
        string Caption { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(1610743810)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743810)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1610743812)]
        PivotFields Fields { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743812)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// TypeLibFunc 0x0040 is the hidden flag, which keeps the member out of type-library
        /// browsers while it stays callable through this interface.
        /// </summary>
        [DispId(1610743813)]
        PivotMembers Members { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743813)] [TypeLibFunc((short)0x0040)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743814)]
        PivotFieldSetOrientationEnum Orientation { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743814)] get; }
        [DispId(1610743815)]
        PivotFieldSetTypeEnum Type { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743815)] get; }
        /// <summary>
        /// All four strings are required BSTR arguments, and the newly created field comes back as
        /// a PivotField interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PivotField AddCalculatedField([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Caption, [In, MarshalAs(UnmanagedType.BStr)] string DataField, [In, MarshalAs(UnmanagedType.BStr)] string Expression);
        [DispId(1610743817)]
        PivotField BoundField { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743817)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(6022)]
        string UniqueName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(6022)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1610743819)]
        int Width { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743819)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743819)] [param: In] set; }
        [DispId(1610743821)]
        PivotMember DefaultMember { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743821)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743822)]
        PivotMember Member { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743822)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743823)]
        PivotMember AllMember { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743823)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743824)]
        PivotMembersCompareByEnum CompareOrderedMembersBy { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743824)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743824)] [param: In] set; }
        [DispId(1610743826)]
        PivotView View { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743826)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Although declared as a read-only property, each read asks the COM object for a
        /// PivotFilterUpdate; like Members, it carries the hidden flag.
        /// </summary>
        [DispId(1610743827)]
        PivotFilterUpdate CreateFilterUpdate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743827)] [TypeLibFunc((short)0x0040)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743828)]
        bool AllowMultiFilter { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743828)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743828)] [param: In] set; }
        [DispId(1610743830)]
        string FilterCaption { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(1610743830)] get; }
        [DispId(1610743831)]
        PivotFieldSetAllIncludeExcludeEnum AllIncludeExclude { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743831)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743831)] [param: In] set; }
        /// <summary>
        /// Every argument is optional: an omitted Name or Caption is sent as an empty BSTR, and an
        /// omitted Before is sent as the integer 0 boxed in a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743833)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PivotField AddCustomGroupField([Optional][DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Name, [Optional][DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Caption, [Optional][DefaultParameterValue(0), In, MarshalAs(UnmanagedType.Struct)] object Before);
        /// <summary>
        /// Field is marshaled as a VARIANT, so any boxable value can be passed, and the COM object
        /// decides which kinds it accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743834)]
        void DeleteField([In, MarshalAs(UnmanagedType.Struct)] object Field);
        [DispId(1610743835)]
        PivotMembersCompareByEnum CompareMemberCaptionsBy { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743835)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743835)] [param: In] set; }
        [DispId(1610743837)]
        bool DisplayInFieldList { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743837)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743837)] [param: In] set; }
        [DispId(1610743839)]
        bool AlwaysIncludeInCube { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743839)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743839)] [param: In] set; }
        /// <summary>
        /// IndexerName gives the compiled indexer the name FindMember, while C# callers still write
        /// set[path] or set[path, format]; when Format is omitted, plFindFormatMember is sent.
        /// </summary>
        [DispId(1610743841)]
        [IndexerName("FindMember")]
        PivotMember this[[In, MarshalAs(UnmanagedType.Struct)] object NameOrPath, [Optional][DefaultParameterValue(PivotMemberFindFormatEnum.plFindFormatMember), In] PivotMemberFindFormatEnum Format] { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743841)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    public enum PivotFieldSetAllIncludeExcludeEnum
    {
        plAllDefault = 0x00000000,
        plAllInclude = 0x00000001,
        plAllExclude = 0x00000002,
    }

    /// <summary>
    /// Apart from plOrientationNone (0), each value is a distinct single bit: 1, 2, 4, 8 and 16.
    /// </summary>
    public enum PivotFieldSetOrientationEnum
    {
        plOrientationNone = 0x00000000,
        plOrientationColumnAxis = 0x00000001,
        plOrientationRowAxis = 0x00000002,
        plOrientationFilterAxis = 0x00000004,
        plOrientationDataAxis = 0x00000008,
        plOrientationPageAxis = 0x00000010,
    }

    /// <summary>
    /// Numbering starts at 1, so default(PivotFieldSetTypeEnum) is 0, which matches no named value.
    /// </summary>
    public enum PivotFieldSetTypeEnum
    {
        plFieldSetTypeTime = 0x00000001,
        plFieldSetTypeOther = 0x00000002,
        plFieldSetTypeUnknown = 0x00000003,
        plFieldSetTypeUserDefined = 0x00000004,
    }

    [ComImport]
    [Guid("F5B39AAD-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFieldSets : IEnumerable
    {
        /// <summary>
        /// DispId 0 marks this indexer as the default member, and the index travels as a VARIANT
        /// holding whatever the caller boxed.
        /// </summary>
        [DispId(0)]
        PivotFieldSet this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1610743809)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743809)] get; }
        /// <summary>
        /// DispId -4 is the standard new-enum id. The COM object returns an IEnumVARIANT, which
        /// EnumeratorToEnumVariantMarshaler wraps as an IEnumerator. Declaring it with new hides
        /// IEnumerable.GetEnumerator, so foreach over this interface reaches this member, and flag
        /// 0x0001 marks it restricted.
        /// </summary>
        [TypeLibFunc((short)0x0001), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The custom variants add the custom bit to a direction; for example, 5 is 4 (custom) plus 1
    /// (ascending), and 6 is 4 plus 2 (descending).
    /// </summary>
    public enum PivotFieldSortDirectionEnum
    {
        plSortDirectionDefault = 0x00000000,
        plSortDirectionAscending = 0x00000001,
        plSortDirectionDescending = 0x00000002,
        plSortDirectionCustom = 0x00000004,
        plSortDirectionCustomAscending = 0x00000005,
        plSortDirectionCustomDescending = 0x00000006,
    }

    /// <summary>
    /// Time-based types occupy 4 through 13, with weekdays placed separately at 16. The value 3 has
    /// no name, and 14, 15 and 17 cover the unknown, user-defined and custom-group kinds.
    /// </summary>
    public enum PivotFieldTypeEnum
    {
        plTypeRegular = 0x00000001,
        plTypeCalculated = 0x00000002,
        plTypeTimeYears = 0x00000004,
        plTypeTimeHalfYears = 0x00000005,
        plTypeTimeQuarters = 0x00000006,
        plTypeTimeMonths = 0x00000007,
        plTypeTimeWeeks = 0x00000008,
        plTypeTimeDays = 0x00000009,
        plTypeTimeHours = 0x0000000a,
        plTypeTimeMinutes = 0x0000000b,
        plTypeTimeSeconds = 0x0000000c,
        plTypeTimeUndefined = 0x0000000d,
        plTypeUnknown = 0x0000000e,
        plTypeUserDefined = 0x0000000f,
        plTypeTimeWeekdays = 0x00000010,
        plTypeCustomGroup = 0x00000011,
    }

    [ComImport]
    [Guid("F5B39B2A-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFields : IEnumerable
    {
        /// <summary>
        /// This follows the same pattern as PivotFieldSets: a VARIANT index at DispId 0, with Count
        /// and the enumerator read live from the COM object.
        /// </summary>
        [DispId(0)]
        PivotField this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1610743809)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743809)] get; }
        [TypeLibFunc((short)0x0001), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport]
    [Guid("F5B39AFD-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFilterAxis : PivotAxis
    {
        [DispId(1610743808)]
        PivotView View { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743808)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610743809)]
        PivotFieldSets FieldSets { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743809)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// If Before is omitted, C# passes Type.Missing, which is marshaled as a missing-parameter
        /// VARIANT. If Remove is omitted, true is sent.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        void InsertFieldSet([In, MarshalAs(UnmanagedType.Interface)] PivotFieldSet FieldSet, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Before, [Optional][DefaultParameterValue(true), In] bool Remove);
        /// <summary>
        /// FieldSet is a VARIANT rather than a PivotFieldSet pointer, so the argument can be any
        /// boxable value the COM object accepts.
        /// </summary>
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveFieldSet([In, MarshalAs(UnmanagedType.Struct)] object FieldSet);
        [DispId(1610743812)]
        PivotLabel Label { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743812)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    /// <summary>
    /// The type-library flags include FHidden, so this interface is reached through
    /// PivotFieldSet.CreateFilterUpdate rather than being advertised in browsers.
    /// </summary>
    [ComImport]
    [Guid("A5E83EE4-5A92-11D3-BF58-00C04F61319A")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFilterUpdate
    {
        /// <summary>
        /// The StateOf indexer is keyed by a PivotMember interface pointer rather than a VARIANT,
        /// and it returns one of the three PivotFilterUpdateMemberStateEnum values.
        /// </summary>
        [DispId(1610743808)]
        [IndexerName("StateOf")]
        PivotFilterUpdateMemberStateEnum this[[In, MarshalAs(UnmanagedType.Interface)] PivotMember Member] { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743808)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743809)]
        void Click([In, MarshalAs(UnmanagedType.Interface)] PivotMember Member);
        /// <summary>
        /// Unlike Click, this call passes both the member's previous state and its new state
        /// explicitly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        void ClickFromTo([In, MarshalAs(UnmanagedType.Interface)] PivotMember Member, [In] PivotFilterUpdateMemberStateEnum OldMemberState, [In] PivotFilterUpdateMemberStateEnum NewMemberState);
        /// <summary>
        /// This is read-only here; no setter exists, so callers cannot clear the flag directly
        /// through this interface.
        /// </summary>
        [DispId(1610743811)]
        bool IsDirty { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743811)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        void Apply();
    }

    /// <summary>
    /// States are numbered from 1, so a zero value from default(...) names no state.
    /// </summary>
    public enum PivotFilterUpdateMemberStateEnum
    {
        plMemberStateClear = 0x00000001,
        plMemberStateChecked = 0x00000002,
        plMemberStateGray = 0x00000003,
    }

    /// <summary>
    /// DefaultMember("Name"), together with Name at DispId 0, makes the font name the value that
    /// late-bound callers get when they use the object itself.
    /// </summary>
    [ComImport]
    [Guid("F5B39B01-1480-11D3-8549-00C04FAC67D7")]
    [DefaultMember("Name")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface PivotFont
    {
        [DispId(0)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(0)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Size, Bold, Italic and Underline use small fixed DispIds (2 through 5), each shared by
        /// its getter and setter.
        /// </summary>
        [DispId(2)]
        int Size { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2)] [param: In] set; }
        [DispId(3)]
        bool Bold { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(3)] [param: In] set; }
        [DispId(4)]
        bool Italic { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(4)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(4)] [param: In] set; }
        [DispId(5)]
        UnderlineStyleEnum Underline { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(5)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(5)] [param: In] set; }
        /// <summary>
        /// Color is marshaled as a VARIANT, so the getter returns a boxed value whose runtime type
        /// depends on the COM object, and the setter accepts any boxable value.
        /// </summary>
        [DispId(1610743818)]
        object Color { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] [DispId(1610743818)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1610743818)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

}
