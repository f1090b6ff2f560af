/*
 * Declares the COM interface for a pivot axis that holds field sets. Through it, managed code can
 * read the axis's view, field sets and label, insert or remove field sets, and switch whether
 * empty members are shown. Each member is forwarded to the COM object by runtime interop, and the
 * interface extends PivotAxis.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport()]
    [Guid("F5B39AA7-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(4288)]
    public interface PivotGroupAxis : PivotAxis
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
        PivotFieldSets FieldSets
        {
            [DispId(1610743809)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        void InsertFieldSet([In] [MarshalAs(UnmanagedType.Interface)] PivotFieldSet FieldSet, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object Before, [In] bool Remove = true);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743811)]
        void RemoveFieldSet([In] [MarshalAs(UnmanagedType.Struct)] object FieldSet);
        [DispId(1610743812)]
        PivotLabel Label
        {
            [DispId(1610743812)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610809344)]
        bool DisplayEmptyMembers
        {
            [DispId(1610809344)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610809344)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
