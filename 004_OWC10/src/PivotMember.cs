/*
 * Declares the COM interface for one member of a pivot field, plus two enums it uses. Managed code
 * can walk the member tree through ChildMembers and ParentMember. It can look up a descendant by a
 * path string with FindMember, and turn a member back into a path with get_Path. Both take a
 * PivotMemberFindFormatEnum value, so passing the same value keeps the two path formats matched.
 * All members are read-only and are forwarded to the COM object by runtime interop.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport()]
    [Guid("F5B39B33-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(4288)]
    public interface PivotMember
    {
        [DispId(1610743808)]
        PivotView View
        {
            [DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743809)]
        PivotMembers ChildMembers
        {
            [DispId(1610743809)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743810)]
        PivotMember ParentMember
        {
            [DispId(1610743810)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743811)]
        [IndexerName("FindMember")]
        PivotMember this[[In] [MarshalAs(UnmanagedType.BStr)] string Path, [In] PivotMemberFindFormatEnum Format]
        {
            [DispId(1610743811)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// Name, Caption and UniqueName use small fixed DispIds rather than the sequence around
        /// them, and the ids must stay exactly as declared for dispatch calls to resolve.
        /// </summary>
        [DispId(6023)]
        string Name
        {
            [DispId(6023)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(6028)]
        string Caption
        {
            [DispId(6028)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743814)]
        object Value
        {
            [DispId(1610743814)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(6022)]
        string UniqueName
        {
            [DispId(6022)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743816)]
        PivotField Field
        {
            [DispId(1610743816)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743817)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        string get_Path([In] PivotMemberFindFormatEnum Format);
        [DispId(1610743818)]
        object TimeValue
        {
            [DispId(1610743818)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743819)]
        bool IsValid
        {
            [DispId(1610743819)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743820)]
        PivotMemberCustomGroupTypeEnum CustomGroupType
        {
            [DispId(1610743820)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Values start at 1, so default(PivotMemberCustomGroupTypeEnum), which is 0, matches no named
    /// value.
    /// </summary>
    public enum PivotMemberCustomGroupTypeEnum
    {
        plGroupTypeRegular = 1,
        plGroupTypeCustomGroup = 2,
        plGroupTypeFallThrough = 3,
        plGroupTypePlaceHolder = 4,
        plGroupTypeStaticOther = 5,
        plGroupTypeDynamicOther = 6
    }

    /// <summary>
    /// Implicit values run from 0 to 3 in declared order, so reordering them changes the integers
    /// sent to COM.
    /// </summary>
    public enum PivotMemberFindFormatEnum
    {
        plFindFormatMember,
        plFindFormatPathName,
        plFindFormatPathInt,
        plFindFormatPathHex
    }
}
