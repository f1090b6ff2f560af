/*
 * Declares the COM collection of pivot members, which is indexed by a VARIANT, has a count and can
 * be looped over with foreach. It also declares an enum that chooses whether members are compared
 * by unique name or by name.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Collections;
    using System.Runtime.CompilerServices;

    [ComImport()]
    [Guid("F5B39B32-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(4288)]
    public interface PivotMembers : IEnumerable
    {
        [DispId(0)]
        PivotMember this[[In] [MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610743809)]
        int Count
        {
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(-4)]
        [TypeLibFunc(1)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IEnumerator GetEnumerator();
    }

    public enum PivotMembersCompareByEnum
    {
        plMembersCompareByUniqueName,
        plMembersCompareByName
    }
}
